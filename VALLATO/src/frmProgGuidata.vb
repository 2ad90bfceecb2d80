Imports System.IO
Imports System.Text
Imports System.Threading

Public Class frmProgGuidata

    Dim progSemplifDBpnl As DataTable                           ' dABella con descrizione tipo dispositivi da programmazione
    Dim progSemplifViewPan As DataView                          ' DaView su DAtabella con descrizione tipo dispositivi
    Dim minPosW As Point                                        ' Posizione  minima finestra
    Dim maxPosW As Point                                        ' Posizione  massima  finestra
    Dim minDimW As Size                                         ' Dimensioni minime finestra
    Dim maxDimW As Size                                         ' Dimensioni massime finestra
    Public MessageWaiting As Boolean                            ' indica se in attesa di messaggio da bus
    Private aveBusProgramMessageReceivedByteBuf As Byte()       ' array che contiene il messaggio asci bus ricevuto dopo averlo convertito in byte
    Private aveBusProgramMessageReceivedAscii As String         ' array che contiene il messaggio asci bus ricevuto
    Private aveBusProgramMessageToSendByteBuf As Byte()         ' array che contiene il messaggio asci bus ASCII BUS da inviare sul bus di programmazione
    Private jumpFrame As Boolean                                ' banderuola che indica cono TRUE il salto di un frame di programmazione
    Dim keyPressed As Char
    ''' <summary>
    ''' 0 = nothing received, or status already consumed; 1 to 5 are checkReceivedMessage results.
    ''' Written by newProgramMessageFromBus and cleared by the worker thread.
    ''' </summary>
    Private MessageReceivedCheckErrValue As Integer             ' conterrà l'errore riscontrato per il frame letto da file di programmazione
    ''' <summary>
    ''' 1 = waiting for the stored-data frame (&amp;H91), 2 = waiting for the acknowledge
    ''' (&amp;HA9); checkReceivedMessage reads it to pick its rules.
    ''' </summary>
    Private faseDiProgrammazione As Integer = 0                 ' conterrà la fase di programmazione in corso , 0= nessuna fase di programmazione attiva
    ' 0 = invio messaggio da arche programMessageList.count +1 alla semplificata (x ogni evento in PLC)   
    Private programmingStatus As Integer                        ' conterrà lo stato di programmazione 
    Private btnLeftPressed As Boolean = False                   ' True indica che il pulsante sx del form è stato premuto
    Private btnEndPrgSemplifPressed As Boolean = False          ' True indica che il pulsante di fine programmazione semplificata è stato premuto
    Private virgoletta As String = Chr(34)                      ' Contine il carattere di virgoletta
    Private plantName As String = ""                            ' contine il nome completo dell'impianto letto dal file di programmazione
    Private TimeOutAck As Boolean = False                       ' indica che è avvenuto il timeout in attesa della ricezione del messagio di acknowldege
    Private ackTimeout As Boolean = False                       ' si pone = true per indicare alla routine di programmazione il time out di ricezione AVK
    Private timeoutCounter As Integer = 0                       ' conta il numero di  timer tick per gestione time out di ricezione AVK
    ''' <summary>
    ''' Index of the last row written to lvwPrgSemplifDetails. Both the worker thread and
    ''' checkReceivedMessage advance it before inserting, so rows are appended in order.
    ''' </summary>
    Private listDetailsIndex As Integer                         ' conterra il numero di rige per la visualizzazione della riche nella list view si dettaglio
    Private fileList As New List(Of fileList)                   ' contiene la lista dei messaggi AVE BUS letti da file json 
    ''' <summary>
    ''' Holds every checked frame after loading, then only the selected devices once programming
    ''' starts.
    ''' </summary>
    Private programList As New List(Of programStruct)           ' conterrà i pannelli con tipo da programmare
    Private AppoList As New List(Of programStruct)              ' contiene il filpter dei file selezionati da programmare
    Private errorList As New List(Of errorStruct)               ' conterrà i pannelli con tipo da programmare
    Private ofd As New OpenFileDialog                           ' openFileDialog
    Private buttonToolTip As New ToolTip()                      ' tooltip condiviso dai pulsanti del form

    ' This structure is used to store the errors meessage in file import procedure 
    Public Structure errorStruct
        ''' <summary>
        ''' Filled by the worker thread for each device that fails, then listed in the report.
        ''' </summary>
        Dim errorIndex As Integer                               ' numero sequenziale dell'errore
        Dim indexInFile As Integer                              ' numero del frame nel file 
        Dim errorDescription As String                          ' descrizione errore
        Dim deviceDescription As String                         ' descrizione device
        Dim deviceTypeName As Object                            ' nome tipo device
    End Structure

    'This structure is used to point to different custom programs that were loaded into the device..
    Public Structure programStruct
        ''' <summary>
        ''' errorCode uses the chekMessage codes, 0 meaning valid. stringFrame keeps the text from
        ''' file, and fileProgramFrame the decoded bytes.
        ''' </summary>
        Dim indexInFile As Integer                              ' numero del frame nel file 
        Dim aveCode As Integer                                  ' identificativo tipo device
        Dim errorCode As Integer                                ' codice errore di caricamento del frame di programmazione
        Dim deviceDescription As String                         ' descrizione tipo device
        Dim stringFrame As String                               ' stringa frame ASSI bus  (primi 32 bytes )
        Dim deviceTypeName As Object                            ' nome tipo device
        Dim fileProgramFrame As Byte()                          ' tutto il frame RAW Binary (primi 32 bytes)
        Dim deviceImageName As String                           ' nome file immagine tipo device
    End Structure


    ''' <summary>
    ''' Panels and selection controls start hidden and appear step by step: load, filter, select,
    ''' program, report. The details and modules areas hidden here are shown again in FormClosing.
    ''' The two device columns are added here, after the designer's checkbox column.
    ''' </summary>
    Private Sub frmProgGuidata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lvwtMsgCheck.Items.Clear()          ' pulizia controllo messaggi
        pnlPrgSemplif.Visible = False
        btnPrgStart.Visible = False
        btnGoFilter.Visible = False
        lvwPrgSemplifDetails.Visible = False
        pnlReporProgSemplif.Visible = False
        lvwtDevSelect.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False

        '************************** blocco semaforizzzato moduli ****************************************
        MyGlobalVariables.globalForm.details.Visible = False                    ' off area  DETAILS
        MyGlobalVariables.globalForm.modules.Visible = False                    ' off area MODULI
        '************************** blocco semaforizzzato moduli ****************************************
        timeoutCounter = 0                                                      ' inizializzazione contatore

        ' traduzione nella lingua prescelta dall'utente
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            lblPrgsSatusPerc.Text = "(0 % completato)"

            Me.Text = "Programmazione guidata da EasyConfig" + Chr(34)
            lblProgSemplifTitleOpnFile.Text = "Programmazione guidata da EasyConfig"
            lblProgSemplifTitleProg.Text = "Programmazione guidata da EasyConfig"
            lblProgSemplifTitleReport.Text = "Programmazione guidata da EasyConfig"
            lblProgSemplifSubTitleReport.Text = "Rapporto di programmazione"
            btnEndPrgSemplif.Text = "Fine"
            txtPrgGuidataBottom.Text = ""
            lblProgSemplifSubTitleProg.Text = "Nessun dispositivo selezionato"
            lblProgSemplifSubTitleTypeProg.Text = ""
            lblSelAll.Text = "Seleziona tutto"
            lblDeselAll.Text = "Deseleziona tutto"
            lvwtDevSelect.Columns.Add("Nome dispositivo", 400)
            lvwtDevSelect.Columns.Add("Tipo", 226)
        Else
            lblPrgsSatusPerc.Text = "(0 % completed)"
            Me.Text = "Guided programming by EasyConfig"
            lblProgSemplifTitleOpnFile.Text = "Guided programming by EasyConfig"
            lblProgSemplifTitleProg.Text = "Guided programming by EasyConfig"
            lblProgSemplifTitleReport.Text = "Guided programming by EasyConfig"
            lblProgSemplifSubTitleReport.Text = "Programming report"
            btnEndPrgSemplif.Text = "End"
            txtPrgGuidataBottom.Text = ""
            lblProgSemplifSubTitleProg.Text = "No devices selected"
            lblProgSemplifSubTitleTypeProg.Text = ""
            lblSelAll.Text = "Select all"
            lblDeselAll.Text = "Deselect all"
            lvwtDevSelect.Columns.Add("Device's name", 300)
            lvwtDevSelect.Columns.Add("Type", 300)
        End If
        ' The supervisor button is shown only for connection type 2 with a connected client, since
        ' the fetch uses the address from the same serial form.
        If CType(frmMainMDI, frmMainMDI).connectType = 2 Then       ' siamo in configurazione ethernet
            If MyGlobalVariables.globalForm.serial.client.Connected Then btnLoadFromSupervisor.Visible = True
        Else
            btnLoadFromSupervisor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Setting progGuidata to Nothing first is the stop signal for the worker thread; every wait
    ''' loop there checks it.
    ''' </summary>
    Private Sub frmProgGuidata_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MyGlobalVariables.globalForm.progGuidata = Nothing
        'terminate thread
        MessageWaiting = False
        pnlReporProgSemplif.Visible = False
        fileList.Clear()
        programList.Clear()
        errorList.Clear()
        lvwPrgSemplifDetails.Items.Clear()
        lvwtMsgCheck.Items.Clear()
        lvwPrgSemplifReport.Items.Clear()
        AppoList.Clear()
        btnLeftPressed = False
        jumpFrame = False
        ackTimeout = False
        timeoutCounter = 0
        '************************** blocco semaforizzzato moduli ****************************************
        MyGlobalVariables.globalForm.details.Visible = True                               ' on area  DETAILS
        MyGlobalVariables.globalForm.modules.Visible = True                           '  on area MODULI


        '************************** blocco semaforizzzato moduli ****************************************

        '*********************************** gestione interna controlli *********************************
        MyGlobalVariables.globalForm.modules.Size = New System.Drawing.Size(Me.Size.Width, 345)              ' ri-posizionameto modules.lvw
        MyGlobalVariables.globalForm.modules.Refresh()
        MyGlobalVariables.globalForm.modules.grpEsitoPrg.Visible = False
        MyGlobalVariables.globalForm.modules.grpProgrammazione.Visible = False
        MyGlobalVariables.globalForm.modules.dgwPanels.Enabled = True

        frmMainMDI.details.lblUid.Text = "UID"                                  ' reset della label del parametro UID 
        frmMainMDI.details.txbUid.Text = "----"                                 ' reset della txbox primo argomento per uid sicurezza w esa unico messaggio x il bug
        frmMainMDI.details.txbUid.Enabled = False                               ' rendo non editabile la txbox di visualizzazione uid
        frmMainMDI.details.btnProgUID.Visible = False

        If frmMainMDI.advancedFunctions IsNot Nothing Then
            frmMainMDI.advancedFunctions.BringToFront()
        End If
        '*********************************** gestione interna controlli *************************************************
        If frmMainMDI.details.lblUABC.Text = "8015" Then
            MyGlobalVariables.globalForm.modules.TabPage1.Text = frmMainMDI.getLanguageText(35, 255) + " 1"
            MyGlobalVariables.globalForm.modules.TabPage2.Text = frmMainMDI.getLanguageText(35, 255) + " 2"
            MyGlobalVariables.globalForm.modules.TabPage3.Text = frmMainMDI.getLanguageText(35, 255) + " 3"
            MyGlobalVariables.globalForm.modules.TabPage4.Text = frmMainMDI.getLanguageText(35, 255) + " 4"
            MyGlobalVariables.globalForm.modules.TabPage5.Text = frmMainMDI.getLanguageText(35, 255) + " 5"
            MyGlobalVariables.globalForm.modules.TabPage6.Text = frmMainMDI.getLanguageText(35, 255) + " 6"
            MyGlobalVariables.globalForm.modules.grpFunzioni1.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress1.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.grpFunzioni2.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress2.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.grpFunzioni3.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress3.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.grpFunzioni4.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress4.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.grpFunzioni5.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress5.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.grpFunzioni6.Text = frmMainMDI.getLanguageText(28, 255)
            MyGlobalVariables.globalForm.modules.grpAddress6.Text = frmMainMDI.getLanguageText(26, 255)
            MyGlobalVariables.globalForm.modules.AddHCh2.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh2.Enabled = True
            MyGlobalVariables.globalForm.modules.AddHCh4.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh4.Enabled = True
            MyGlobalVariables.globalForm.modules.AddHCh6.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh6.Enabled = True
        End If
        If frmMainMDI.details.lblUABC.Text = "0425" Or frmMainMDI.details.lblUABC.Text = "0424" Or frmMainMDI.details.lblUABC.Text = "0042" Or frmMainMDI.details.lblUABC.Text = "0043" Then
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            frmMainMDI.DeviceImageTable.Hide()
        End If
        MyGlobalVariables.globalForm.programmingOpenFromField = False
        MyGlobalVariables.globalForm.modules.loadMode = 0
    End Sub


    Public Function getWinDimension() As Size              ' ROUTINE PER LA TUTELA DELLE DIMENSIONI DEL FORM
        Return minDimW
    End Function

#Region "Event for pushbutton on form"

    Private Sub btnLoadPrgFile_Click(sender As Object, e As EventArgs) Handles btnLoadPrgFile.Click
        lvwtMsgCheck.Visible = True
        lvwtDevSelect.Visible = False
        btnPrgStart.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False
        loadPrgFrameFromFile()                  ' read file & create file Structure
    End Sub

    Private Sub btnPrgStart_Click(sender As Object, e As EventArgs) Handles btnPrgStart.Click
        ' ReFillProgramList must run before the thread starts, since the thread walks programList.
        ReFillProgramList()
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False
        pnlPrgSemplif.Visible = True
        lvwtDevSelect.Visible = False
        ' The thread keeps IsBackground False, so it holds the process open until it returns.
        ' Every wait loop inside returns once FormClosing has set globalForm.progGuidata to
        ' Nothing.
        Dim _threadProgSemplificata As New System.Threading.Thread(AddressOf _threadProgrammazioneSemplificata)
        _threadProgSemplificata.Start()

    End Sub


#End Region


#Region "File programming management sub "

    ''' <summary>
    ''' Reads the chosen file into memory and hands it to createFileList. The file name without
    ''' ".json" becomes plantName for the report.
    ''' </summary>
    Private Sub loadPrgFrameFromFile()

        Dim _dataRead As String
        If ofd.CheckFileExists Then
            ofd.Filter = "Devices program file (.json)|*.json"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then       ' if ok the we try to read the file 
                ' EndsWith here is case-sensitive, so a name ending in ".JSON" is not read.
                If ofd.FileName.EndsWith(".json") Then                             ' corretc file -->horay! horay!
                    Dim sr As New StreamReader(ofd.FileName)
                    _dataRead = sr.ReadToEnd
                    sr.Close()
                    plantName = ofd.SafeFileName.Replace(".json", "")
                    createFileList(_dataRead)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fetches the frame list from the supervisor at the address typed in txtIPAddress. Only
    ''' WebException is caught, and its message is then shown in lvwtMsgCheck.
    ''' </summary>
    Private Sub loadPrgFileFromSupervisor()
        ' carica file da supervisore sulla rete 
        Try
            Dim uri As New Uri("http://" & MyGlobalVariables.globalForm.serial.txtIPAddress.Text & "/_easyconfig/getJSON.php?command=getVALLATOItems")
            Dim requestS As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(uri)
            Dim reader As New StreamReader(requestS.GetResponse.GetResponseStream)
            Dim _dataRead = reader.ReadToEnd
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                plantName = "Configurazione impianto contenuta in supervisore" + MyGlobalVariables.globalForm.serial.txtIPAddress.Text
            Else
                plantName = "Plant configuration from supervisor" + MyGlobalVariables.globalForm.serial.txtIPAddress.Text
            End If
            createFileList(_dataRead)
        Catch ex As System.Net.WebException
            lvwtMsgCheck.Items.Clear()
            lvwtMsgCheck.Items.Insert(0, ex.Message)
            lvwtMsgCheck.Items.Item(0).ForeColor = Color.Orange
        End Try

    End Sub

    ''' <summary>
    ''' Parses the JSON text into fileList and runs the frame checks. An empty string shows "File
    ''' empty". Any exception from parsing or from checkFrameList shows "File format is wrong", and
    ''' programList may then hold only the frames handled before the failure.
    ''' </summary>
    Private Sub createFileList(ByVal DataStringFormat As String)

        If DataStringFormat.Length > 0 Then
            Try
                Dim DataInBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(DataStringFormat)
                Dim ms As New MemoryStream(DataInBytes)
                Dim serializer As New Runtime.Serialization.Json.DataContractJsonSerializer(GetType(List(Of fileList)))
                fileList = CType(serializer.ReadObject(ms), List(Of fileList))
                checkFrameList(fileList, programList)                      ' create datagridview
                ' The filter button appears only after a parse and check that threw nothing.
                btnGoFilter.Visible = True
            Catch
                lvwtMsgCheck.Items.Clear()
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwtMsgCheck.Items.Insert(0, "Formato file non corretto")
                Else
                    lvwtMsgCheck.Items.Insert(0, "File format is wrong")
                End If
                lvwtMsgCheck.Items.Item(0).ForeColor = Color.Orange
            End Try
        Else
            lvwtMsgCheck.Items.Clear()
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                lvwtMsgCheck.Items.Insert(0, "File vuoto")
            Else
                lvwtMsgCheck.Items.Insert(0, "File empty")
            End If
            lvwtMsgCheck.Items.Item(0).ForeColor = Color.Orange
        End If
    End Sub

    ''' <summary>
    ''' Validates every frame read and builds one programStruct per frame, valid or not, in
    ''' programList. The check results go to lvwtMsgCheck; the summary rows are inserted at the top
    ''' after the loop, pushing the per-frame rows down.
    ''' </summary>
    Private Sub checkFrameList(ByVal list As List(Of fileList), ByRef lists As List(Of programStruct))
        Dim j, i, aveBusMsgLen, programmableFrames As Integer
        Dim _deviceTypeName As String = ""
        Dim deviceImageName As String = ""
        Dim programStructure As programStruct
        Dim newProgramStructure As programStruct
        Dim errorNumber As Integer
        Dim errorDescription As String
        Dim Index As Integer = -1
        lvwtMsgCheck.Items.Clear()
        programList.Clear()
        For Each _fileList As fileList In list
            j += 1
            ' The text is upper-cased first because the converter recognises only 0-9 and A-F.
            Dim _aveBusByteBuffer As Byte() = convertAveBusAsciiToAveBusByte(_fileList.aveBusProgramMessage.ToUpper.ToCharArray)   ' conversione
            errorNumber = chekMessage(_fileList.aveBusProgramMessage, _aveBusByteBuffer)        ' check del frame ASCII di programmazione contenuto nel file
            errorDescription = errorPhrase(errorNumber)
            If errorNumber = 0 Then
                programmableFrames += 1                        ' Incremento numero frame efficaci correttamente caricati da file   
                ' Bytes 6 and 7 hold the device code, high byte first: &H01, &H2C gives 300. It is
                ' both the key into qPannelli and the value kept as aveCode.
                aveBusMsgLen = _aveBusByteBuffer(6) * 256 + _aveBusByteBuffer(7)        ' identifico il codice avebus del frame 
                progSemplifDBpnl = MyGlobalVariables.globalForm.modules.AveBus.qPannelli
                progSemplifViewPan = New DataView(progSemplifDBpnl)
                progSemplifViewPan.RowFilter = "CodAVEBusDec = " & aveBusMsgLen.ToString           '  aggiusta il filtro
                ' A valid frame needs a matching row in qPannelli; otherwise Item(0) throws and
                ' createFileList reports a wrong file format.
                _deviceTypeName = progSemplifViewPan.Item(0).Item("CodiceAVE").ToString
                deviceImageName = progSemplifViewPan.Item(0).Item("Immagine").ToString
                Index += 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwtMsgCheck.Items.Insert(Index, "ANALISI FRAME N. " & j & ": " & virgoletta & _fileList.aveBusDeviceName.ToString & virgoletta + " (" + _deviceTypeName + ")")
                Else
                    lvwtMsgCheck.Items.Insert(Index, "CHEK FRAME N. " & j & ": " & virgoletta & _fileList.aveBusDeviceName.ToString & virgoletta + " (" + _deviceTypeName + ")")
                End If
                lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Beige
                Index += 1
                lvwtMsgCheck.Items.Insert(Index, errorDescription)
                lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Lime

            Else
                Index += 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwtMsgCheck.Items.Insert(Index, "ANALISI FRAME N. " & j & ": " & virgoletta & _fileList.aveBusDeviceName.ToString & virgoletta)
                Else
                    lvwtMsgCheck.Items.Insert(Index, "CHEK FRAME N. " & j & ": " & virgoletta & _fileList.aveBusDeviceName.ToString & virgoletta)
                End If
                lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Beige
                Console.WriteLine("")
                Index += 1
                lvwtMsgCheck.Items.Insert(Index, errorDescription)
                lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Red
            End If
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "")
            ' compilo la list strutcure 
            newProgramStructure.aveCode = aveBusMsgLen
            newProgramStructure.indexInFile = j
            newProgramStructure.fileProgramFrame = _aveBusByteBuffer
            newProgramStructure.deviceDescription = _fileList.aveBusDeviceName.ToString
            newProgramStructure.errorCode = errorNumber                              ' 0= frame da caricare senza errori
            newProgramStructure.stringFrame = _fileList.aveBusProgramMessage.ToString
            newProgramStructure.deviceTypeName = _deviceTypeName
            newProgramStructure.deviceImageName = deviceImageName
            ' Add stores a copy of the structure, so reusing newProgramStructure leaves earlier
            ' entries unchanged. The fileProgramFrame array inside is shared, not copied.
            programList.Add(newProgramStructure)

        Next
        ' Index restarts at 0, so these rows land above the per-frame rows already in the list.
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            Index = 0
            lvwtMsgCheck.Items.Insert(Index, "NOME FILE: " & virgoletta & plantName & virgoletta)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Beige
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "FRAME TOTALI: " & j)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "FRAME CORRETTI: " & programmableFrames)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "FRAME ERRATI: " & j - programmableFrames)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
        Else
            Index = 0
            lvwtMsgCheck.Items.Insert(Index, "FILE NAME: " & virgoletta & plantName & virgoletta)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.Beige
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "TOTAL FRAMES: " & j)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "FRAMES OK: " & programmableFrames)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
            Index += 1
            lvwtMsgCheck.Items.Insert(Index, "FRAMES WRONG: " & j - programmableFrames)
            lvwtMsgCheck.Items.Item(Index).ForeColor = Color.DarkOrange
        End If
        Index += 1
        lvwtMsgCheck.Items.Insert(Index, "")
    End Sub

    ''' <summary>
    ''' Keeps only frames that passed chekMessage (errorCode 0), then lists them for selection, all
    ''' checked.
    ''' </summary>
    Private Sub btnGoFilter_Click(sender As Object, e As EventArgs) Handles btnGoFilter.Click
        Dim String_Array(2) As String
        AppoList.Clear()
        ' filtraggio dei messaggi NEL CASO IN CUI I TIPI DEVICE NON SIANO GIA ADDRESSATI DEL PLC CON FW BRALANOR V2.0
        For i = 0 To programList.Count - 1
            Dim element As programStruct = programList(i)
            If programList(i).errorCode = 0 Then              ' carica in AppoList solo i pappresentati corretti
                AppoList.Add(element)
            End If
        Next
        ' From here until the start button, AppoList is the only list holding the frames.
        programList.Clear()                             ' svuota lista strutture ricaricabili
        lvwtDevSelect.Items.Clear()                    ' svuota ListView dispositivi selezionabili
        ' ottimizzazione per rischio valori nulli sulla list su file input
        For i = 0 To AppoList.Count - 1
            ' String_Array(0) stays Nothing, so the checkbox column (header "-") shows no text.
            ' The name and type go under the two columns added in Load.
            String_Array(1) = AppoList(i).deviceDescription
            String_Array(2) = AppoList(i).deviceTypeName
            Dim Itm As New ListViewItem(String_Array)        ' definizione elemento di lista 
            lvwtDevSelect.Items.Add(Itm)
            lvwtDevSelect.Items.Item(i).Checked = True
        Next
        ' mostra controlli
        lvwtDevSelect.Visible = True
        btnGoFilter.Visible = False
        btnPrgStart.Visible = True
        lblSelAll.Visible = True
        btnSelAll.Visible = True
        lblDeselAll.Visible = True
        btnDeselAll.Visible = True
    End Sub

    ''' <summary>
    ''' Copies the checked rows into programList. Row i of lvwtDevSelect was built from AppoList(i)
    ''' in btnGoFilter_Click, so both must keep the same length and order.
    ''' </summary>
    Private Sub ReFillProgramList()
        Dim _programStruct As programStruct
        For i = 0 To AppoList.Count - 1
            If lvwtDevSelect.Items.Item(i).Checked Then          '  caricare l'ezlemento nella lista di programmazione???
                _programStruct = AppoList(i)         ' load next Frame list
                programList.Add(_programStruct)
            End If
        Next
        ' Once AppoList is emptied, the select-all and deselect-all loops have nothing to walk
        ' until the filter step fills it again.
        AppoList.Clear()          ' svuota la lista di setup periferiche con Tipo = nothing che non ha funzionato
    End Sub

    ''' <summary>
    ''' Relies on lvwtDevSelect having at least AppoList.Count rows, which holds after
    ''' btnGoFilter_Click.
    ''' </summary>
    Private Sub btnSelAll_Click(sender As Object, e As EventArgs) Handles btnSelAll.Click
        For i = 0 To AppoList.Count - 1
            lvwtDevSelect.Items.Item(i).Checked = True
        Next
    End Sub

    Private Sub btnDeselAll_Click(sender As Object, e As EventArgs) Handles btnDeselAll.Click
        For i = 0 To AppoList.Count - 1
            lvwtDevSelect.Items.Item(i).Checked = False
        Next
    End Sub
#End Region

#Region "Thread programming management sub"

    ''' <summary>
    ''' Runs on its own thread, started by btnPrgStart. For each selected device it waits for the
    ''' device's stored-data frame (phase 1), sends the patched program frame, then waits for the
    ''' acknowledge (phase 2). Every wait polls shared flags every 5 or 50 ms and returns as soon as
    ''' globalForm.progGuidata is Nothing, which FormClosing sets.
    ''' </summary>
    Private Sub _threadProgrammazioneSemplificata()
        listDetailsIndex = -1
        Dim j As Integer
        Dim programmingIndex As Integer = -1                    ' conta i frame correttamente programmati
        Dim errorCounter As Integer = 0
        Dim jumpFrameCounter As Integer = 0
        Dim errorPhras As String = ""
        Dim TimeoutPointer As Integer = 50                      ' valore finestra della gerarchia di timeout in SSI2
        Dim TimeoutPointerNumber As Integer = 20                ' contatore della gerarchia di timeout in SSI2
        Dim errorToDisplay As errorStruct
        Dim selectedProgram As programStruct
        RunOnUi(Sub() lvwPrgSemplifDetails.Items.Clear())

        ' ciclo principale di programmazione a partire dall'elenco dei programmi caricati da file
        For i As Integer = 0 To programList.Count - 1
            selectedProgram = programList(i)
            Dim deviceIndex As Integer = i

            ' If ackTimeout is still set by the previous pass, the same device is being retried,
            ' so its header rows, counter text and image are not repeated.
            If ackTimeout = False Then                                             ' se non c'è stato timeout con il dispositivo precedente
                RunOnUi(Sub()
                txtPrgGuidataTop.ForeColor = Color.Beige                           ' colore testo
                txtPrgGuidataTop.ForeColor = Color.Beige
                btnLeft.ForeColor = Color.Beige
                btnLeft.Visible = False
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    txtPrgGuidataTop.Text = "Analisi del messaggio"                    ' messaggio di top
                Else
                    txtPrgGuidataTop.Text = "Message checking"                    ' messaggio di top
                End If
                txtPrgGuidataTop.Visible = True
                btnSaveLog.Visible = False
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    txtPrgStatus.Text = (deviceIndex + 1).ToString & " di " & programList.Count.ToString
                Else
                    txtPrgStatus.Text = (deviceIndex + 1).ToString & " of " & programList.Count.ToString
                End If
                listDetailsIndex = listDetailsIndex + 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "PROGRAMMAZIONE DISPOSITIVO N.  " & selectedProgram.indexInFile & ": " & virgoletta & selectedProgram.deviceDescription & virgoletta)
                Else
                    lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "PROGRAMMING DEVICE N. " & selectedProgram.indexInFile & ": " & virgoletta & selectedProgram.deviceDescription & virgoletta)
                End If
                lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Beige
                listDetailsIndex = listDetailsIndex + 1
                errorPhras = errorPhrase(selectedProgram.errorCode)                 ' test qui su errore di programmazione precedente presenza del dispositivo
                lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + errorPhras)
                If selectedProgram.errorCode > 0 Then
                    lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
                End If
                End Sub)
                ' The send buffer must be set before the wait below, because checkReceivedMessage
                ' reads its bytes to validate each reply.
                aveBusProgramMessageToSendByteBuf = selectedProgram.fileProgramFrame
                IndirectRefreshPicture(pboxImagePrgGuidata, True, selectedProgram.deviceImageName)

                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    IndirectRefreshLabel(lblProgSemplifSubTitleProg, virgoletta + selectedProgram.deviceDescription + virgoletta + " in programmazione ", Color.Beige, True)
                    IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Tipo: " & selectedProgram.deviceTypeName & ")", Color.DarkOrange, True)
                Else
                    IndirectRefreshLabel(lblProgSemplifSubTitleProg, virgoletta + selectedProgram.deviceDescription + virgoletta + " in programming ", Color.Beige, True)
                    IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Type: " & selectedProgram.deviceTypeName & ")", Color.DarkOrange, True)
                End If
            End If
            ' Cleared only after the test above, so a retry pass skips the header once and the
            ' flag is free for the new ack wait.
            ackTimeout = False
            If selectedProgram.errorCode = 0 Then                                  ' programma SOLO dispositivo senza errore (ovvero registrato nella struttura)
                faseDiProgrammazione = 1                                                ' fase di sequenza programmazione = 1
                RunOnUi(Sub()
                listDetailsIndex = listDetailsIndex + 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Richiesta pressione pulsante di programmazione su dispositivo: " + virgoletta + selectedProgram.deviceDescription + virgoletta)
                Else
                    lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Request to press programm button on device in programming: " + virgoletta + selectedProgram.deviceDescription + virgoletta)
                End If
                End Sub)

                ' gestione pannello guidata
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    setPnlPrgLayout("Premere pulsante di programmazione su dispositivo: " + virgoletta + selectedProgram.deviceDescription + virgoletta, "", "Salta", Color.Beige)
                Else
                    setPnlPrgLayout("Press program button on device: " + virgoletta + selectedProgram.deviceDescription + virgoletta, "", "Skip", Color.Beige)
                End If

                ' Codes 2, 3 and 5 keep the loop waiting until a later frame overwrites the
                ' status. Code 4 leaves the mismatch message on the panel until the user presses
                ' OK.
                While MessageReceivedCheckErrValue <> 1               ' attendi il frame programmazione ricevuto da bus 0=waiting messagfe, 1 mesage just readed
                    MessageWaiting = True                                               ' pone attesa ricezione di un frame ascii ave bus dal dispositivo in programmazione
                    ' After a mismatch (4) the OK press is consumed here and the status is reset
                    ' to 0. That way the same press does not also count as a skip in the check
                    ' below.
                    If btnLeftPressed = True And MessageReceivedCheckErrValue = 4 Then  ' sblocco manuale post salto frame di programmazione durante attesa conferma acknowledge
                        btnLeftPressed = False : MessageReceivedCheckErrValue = 0 ' svuota buffer frame ricevuto
                        If MyGlobalVariables.globalForm.iLanguage = 1 Then
                            setPnlPrgLayout("Premere pulsante di programmazione su dispositivo: " + virgoletta + selectedProgram.deviceDescription + virgoletta, "", "Salta", Color.Beige)
                        Else
                            setPnlPrgLayout("Press program button on device: " + virgoletta + selectedProgram.deviceDescription + virgoletta, "", "Skip", Color.Beige)
                        End If
                    End If
                    ' Unless a mismatch (4) is waiting for OK, the left button is the Skip button,
                    ' so a press leaves the device unprogrammed.
                    If btnLeftPressed = True And MessageReceivedCheckErrValue <> 4 Then  ' sblocco manuale post salto frame di programmazione durante attesa frame programmazione
                        Exit While                                                                      ' sblocco manuale e salto
                    End If
                    If MyGlobalVariables.globalForm.progGuidata Is Nothing Then     ' uscita improvvisa
                        Exit Sub
                    End If
                    System.Threading.Thread.Sleep(5)
                End While
                ' The flag is still set only when the loop was left by a skip.
                If btnLeftPressed Then
                    btnLeftPressed = False
                    RunOnUi(Sub()
                    listDetailsIndex = listDetailsIndex + 1
                    If MyGlobalVariables.globalForm.iLanguage = 1 Then
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Programmazione dispositivo interrotta da utente ")
                        lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Yellow
                        listDetailsIndex = listDetailsIndex + 1
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "")
                    Else
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Device programming skipped by user ")
                        lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Yellow
                        listDetailsIndex = listDetailsIndex + 1
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "")
                    End If
                    End Sub)
                    jumpFrame = True
                End If
                ' Clearing the status before phase 2 stops the stored-data acceptance (1) from
                ' being read as the acknowledge.
                MessageWaiting = False                                      ' rimozione attesa ricezione di un frame ascii ave bus dal dispositivo in programmazione
                MessageReceivedCheckErrValue = 0                            ' rimuovo il messaggio e svuoto il buffer frame ricevuto
                If jumpFrame = False Then                                                 ' l'utente non ha scelto di saltare il frame
                    RunOnUi(Sub()
                    listDetailsIndex = listDetailsIndex + 1
                    If MyGlobalVariables.globalForm.iLanguage = 1 Then
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "Ricevuto frame di STORED DATA (CT=0X91) contenente dati attuali da dispositivo: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii))
                    Else
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "Received STORED DATA frame (CT=0X91) containing current data from device: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii))
                    End If
                    End Sub)
                    ' gestione pannello guidata
                    If MyGlobalVariables.globalForm.iLanguage = 1 Then
                        IndirectRefreshLabel(txtPrgGuidataTop, "Invio a dispositivo frame di PROGRAM DATA con nuovi dati di programmazione", Color.Beige, True)
                        IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                    Else
                        IndirectRefreshLabel(txtPrgGuidataTop, "Sending to device PROGRAM DATA frame with new programming data", Color.Beige, True)
                        IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                    End If
                    ' buildFrame patches selectedProgram.fileProgramFrame in place and returns it.
                    ' The send buffer therefore stays that same array, now carrying the device's
                    ' address and the new CRC.
                    aveBusProgramMessageToSendByteBuf = buildFrame(selectedProgram.fileProgramFrame, aveBusProgramMessageReceivedByteBuf)                  ' costruisce il frame di programmzione con nuovo index & crc
                    ' An upper bound of Length * 2 gives Length * 2 + 1 chars;
                    ' convertAveBusByteToAveBusAscii fills the first Length * 2.
                    Dim asciiBuffer(aveBusProgramMessageToSendByteBuf.Length * 2) As Char                       ' definisce l'array di char
                    convertAveBusByteToAveBusAscii(aveBusProgramMessageToSendByteBuf, asciiBuffer)              ' convert frame Ascii to frame byte
                    RunOnUi(Sub()
                    listDetailsIndex = listDetailsIndex + 1
                    If MyGlobalVariables.globalForm.iLanguage = 1 Then
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "Invio a dispositivo frame di PROGRAM DATA (CT=0X99) con nuovi dati di programmazione: " & AveBusASCIIFrameToPrint(asciiBuffer))
                    Else
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "Sending to device PROGRAM DATA frame (CT=0X99) with new programming data: " & AveBusASCIIFrameToPrint(asciiBuffer))
                    End If
                    End Sub)
                    ' Each byte is sent complemented. The loop bound uses fileProgramFrame.Length,
                    ' which equals the send buffer length because both are the same array.
                    Dim aveBusToSendByteBufNot As Byte() = New Byte(aveBusProgramMessageToSendByteBuf.Length - 1) {}
                    For j = 0 To selectedProgram.fileProgramFrame.Length - 1
                        aveBusToSendByteBufNot(j) = Not (aveBusProgramMessageToSendByteBuf(j))                   ' calcolo il messaggio negato
                    Next
                    MyGlobalVariables.globalForm.BRALANOR232_Write(aveBusToSendByteBufNot, 0, aveBusToSendByteBufNot.Length, False, True)   ' invia il primo messaggio su bus BRALANOR

                    faseDiProgrammazione = 2                                                                    ' fase di sequenza programmazione = 2

                    Dim returnCode As Integer = 1

                    ' Only an accepted reply (1) ends the wait early; any other status keeps it
                    ' running until the timeout.
                    Do While MessageReceivedCheckErrValue <> returnCode                                   ' controlla l'ack received dal command
                        MessageWaiting = True                                           '  1 se in attesa, 0 se arrivato evento
                        If MyGlobalVariables.globalForm.progGuidata Is Nothing Then     ' uscita improvvisa
                            Exit Sub
                        End If
                        System.Threading.Thread.Sleep(TimeoutPointer)
                        timeoutCounter += 1                                             ' incremento contatore timeout
                        ' The counter must exceed 20, so the window is 21 sleeps of 50 ms, about
                        ' 1.05 s plus loop time. The timeout message prints 50 × 20 / 1000 = 1 s.
                        If timeoutCounter > TimeoutPointerNumber Then
                            timeoutCounter = 0
                            ackTimeout = True
                            Exit Do                                                               ' pone stato di programmazione VALRITO BRALANOR 2.0 in idle  
                        End If
                    Loop
                    ' The counter is a field, so it is reset here on both exits; otherwise the
                    ' next device would start with part of its window already used.
                    timeoutCounter = 0
                    MessageWaiting = False                                          ' pone stato di attesa ricezione frame ASCII su bus ave bus
                    MessageReceivedCheckErrValue = 0                                ' svuota buffer frame ricevuto
                    If ackTimeout = False Then
                        If MyGlobalVariables.globalForm.iLanguage = 1 Then
                            IndirectRefreshLabel(txtPrgGuidataTop, "Frame di PROGRAM ACKNOWLEDGE ricevuto da dispositivo", Color.Beige, True)
                        Else
                            IndirectRefreshLabel(txtPrgGuidataTop, "PROGRAM ACKNOWLEDGE frame received by device", Color.Beige, True)
                        End If
                        RunOnUi(Sub()
                        listDetailsIndex = listDetailsIndex + 1
                        If MyGlobalVariables.globalForm.iLanguage = 1 Then
                            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "Frame di PROGRAM ACKNOWLEDGE (CT=0XA9) ricevuto da dispositivo: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii))
                        Else
                            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": " + "PROGRAM ACKNOWLEDGE frame (CT=0XA9) received by device: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii))
                        End If
                        lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Lime
                        listDetailsIndex = listDetailsIndex + 1
                        lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "")
                        End Sub)
                    End If                                                              ' ack received correct
                    ' Stepping the loop variable back by one makes Next land on the same device.
                    ' After the user presses OK, that device is tried again from phase 1, with
                    ' ackTimeout still True going into that pass.
                    If ackTimeout Then               ' è scattato l'ackTimeout
                        ' In ackTimeout è avvenuto il timeout devo rifare la programmazione dello stesso elemento
                        i = i - 1                    ' refresh the index for repogramming same element (previous element) and recover :)
                        ' terminata la programmazione fallita
                        If MyGlobalVariables.globalForm.iLanguage = 1 Then
                            setPnlPrgLayout("Errore di timeOut ! Frame di acknowledge non ricevuto da dispositivo", "", "OK", Color.Red)
                        Else
                            setPnlPrgLayout("TimeOut error! Acknowledge frame not received by device", "", "OK", Color.Red)
                        End If
                        RunOnUi(Sub()
                        listDetailsIndex = listDetailsIndex + 1
                        If MyGlobalVariables.globalForm.iLanguage = 1 Then
                            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Errore di timeOut " & (TimeoutPointer * TimeoutPointerNumber) / 1000 & " s ! Frame di acknowledge non ricevuto da dispositivo ")
                        Else
                            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": TimeOut error " & (TimeoutPointer * TimeoutPointerNumber) / 1000 & " s ! Acknowledge frame not received by device ")
                        End If
                        lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
                        End Sub)

                        While btnLeftPressed = False               ' attendi la pressio pulsante OK
                            If MyGlobalVariables.globalForm.progGuidata Is Nothing Then     ' uscita improvvisa
                                Exit Sub
                            End If
                            System.Threading.Thread.Sleep(5)
                        End While
                        btnLeftPressed = False           ' disconnette l'evento di pressione pulsante
                    End If
                End If
            Else
                ' Reached only for entries whose errorCode is not 0. The error is recorded in
                ' errorList, and the loop waits for OK before the next device.
                If jumpFrame = False Then
                    setPnlPrgLayout(errorPhras, "", "OK", Color.Red)          ' imposta il pannello di programmazione semplificata con i settaggi dell'errore ricevuto
                    RunOnUi(Sub()
                    listDetailsIndex = listDetailsIndex + 1
                    lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, "")
                    End Sub)
                    errorCounter += 1                                               ' Incremento contatare errori su la barra lista dispositivi per la quale l'errore è avvenuto
                    errorToDisplay.errorIndex = errorCounter                        ' identificativo sequenziale dell'errore
                    errorToDisplay.indexInFile = selectedProgram.indexInFile        ' puntatore alla riga di programmazione in file 
                    errorToDisplay.deviceTypeName = selectedProgram.deviceTypeName  ' nome del tipo di dispositivo 
                    errorToDisplay.errorDescription = errorPhras                    ' descrizione errore 
                    errorToDisplay.deviceDescription = selectedProgram.deviceDescription    ' descrizione del dispositivo 
                    errorList.Add(errorToDisplay)                                   ' carica l'errore nella lista errori
                    While btnLeftPressed = False               ' attendi la pressio pulsante OK
                        If MyGlobalVariables.globalForm.progGuidata Is Nothing Then     ' uscita improvvisa
                            Exit Sub
                        End If
                        System.Threading.Thread.Sleep(5)
                    End While
                    btnLeftPressed = False
                End If
            End If
            ' A skipped device counts in jumpFrameCounter, and the flag is cleared so the next
            ' device starts unskipped.
            If jumpFrame Then
                jumpFrameCounter = jumpFrameCounter + 1
                jumpFrame = False

            End If
            ' No progress update on a timeout, because the same device is retried and counted
            ' then.
            If ackTimeout = False Then                                     ' solo in caso che non sia scattato l'ackTimeout
                If programList.Count > 0 Then
                    j = Math.Round((100 * (i + 1)) / programList.Count)         ' calculate the % of progress
                Else
                    j = 100
                End If
                ' Math.Round rounds halves to even: 3 of 7 gives 42.857, shown as 43; 1 of 8 gives
                ' 12.5, shown as 12.
                j = Math.Round((100 * (i + 1)) / programList.Count)         ' % di completamento
                RunOnUi(Sub()
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lblPrgsSatusPerc.Text = "(" & j & "% completato)"
                Else
                    lblPrgsSatusPerc.Text = "(" & j & "% completed)"
                End If
                End Sub)
                IndirectRefreshProgressBar(prgProgSemplif, j)
            End If
        Next
        RunOnUi(Sub()
        listDetailsIndex = listDetailsIndex + 1
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Programmazione terminata")
        Else
            lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Programming finished")
        End If
        lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Lime
        ' Report rows are appended by inserting at programmingIndex, which starts at -1 and is
        ' advanced before each insert.
        btnSaveLog.Visible = True
        'creazione del rapporto di programmazione
        programmingIndex += 1
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            lvwPrgSemplifReport.Items.Insert(programmingIndex, "RAPPORTO PROGRAMMAZIONE IMPIANTO " + virgoletta + plantName.ToUpper.ToString + virgoletta + " DEL " + Trim(Now.ToString).ToUpper)
        Else
            lvwPrgSemplifReport.Items.Insert(programmingIndex, "PLANT PROGRAMMING REPORT " + virgoletta + plantName.ToUpper.ToString + virgoletta + " DATE " + Trim(Now.ToString).ToUpper)
        End If
        lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.DodgerBlue
        programmingIndex += 1
        lvwPrgSemplifReport.Items.Insert(programmingIndex, " ")
        programmingIndex += 1
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            ' Programmed devices are the selected total less errors and skips: 10 selected, 1
            ' error and 2 skips give 7 of 10.
            lvwPrgSemplifReport.Items.Insert(programmingIndex, "TOTALE DISPOSITIVI PROGRAMMATI: " & programList.Count - errorList.Count - jumpFrameCounter & " DI " & programList.Count)
        Else
            lvwPrgSemplifReport.Items.Insert(programmingIndex, "TOTAL PROGRAMMED DEVICES: " & programList.Count - errorList.Count - jumpFrameCounter & " OF " & programList.Count)
        End If
        lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Lime
        programmingIndex += 1
        lvwPrgSemplifReport.Items.Insert(programmingIndex, " ")
        If errorList.Count + jumpFrameCounter > 0 Then
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                programmingIndex += 1
                lvwPrgSemplifReport.Items.Insert(programmingIndex, "TOTALE DISPOSITIVI NON PROGRAMMATI: " & errorList.Count + jumpFrameCounter & " DI " & programList.Count)
                lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Beige
                If jumpFrameCounter > 0 Then
                    programmingIndex += 1
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "DISPOSITIVI NON PROGRAMMATI PER SCELTA UTENTE: " & jumpFrameCounter & " DI " & programList.Count)
                    lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.DarkOrange
                End If
                If errorList.Count > 0 Then
                    programmingIndex += 1
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "DISPOSITIVI NON PROGRAMMATI CAUSA ERRORI: " & errorList.Count & " DI " & programList.Count)
                    lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Red
                End If
            Else
                programmingIndex += 1
                lvwPrgSemplifReport.Items.Insert(programmingIndex, "TOTAL NOT PROGRAMMED DEVICES: " & errorList.Count + jumpFrameCounter & " OF " & programList.Count)
                lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Beige
                If jumpFrameCounter > 0 Then
                    programmingIndex += 1
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "DEVICES NOT PROGRAMMED CAUSE USER CHOICE: " & jumpFrameCounter & " OF " & programList.Count)
                    lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.DarkOrange
                End If
                If errorList.Count > 0 Then
                    programmingIndex += 1
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "DEVICES NOT PROGRAMMED CAUSE ERROR:  " & errorList.Count & " OF " & programList.Count)
                    lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Red
                End If
            End If
        End If
        programmingIndex += 1
        lvwPrgSemplifReport.Items.Insert(programmingIndex, " ")
        If errorList.Count > 0 Then
            programmingIndex += 1
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                lvwPrgSemplifReport.Items.Insert(programmingIndex, "LISTA ERRORI:")
            Else
                lvwPrgSemplifReport.Items.Insert(programmingIndex, "ERRORS LIST:")
            End If
            lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = Color.Beige
            For i As Integer = 0 To errorList.Count - 1
                programmingIndex += 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "Dispositivo non programmato (tipo " & errorList.Item(i).deviceTypeName & ") : " & virgoletta & errorList.Item(i).deviceDescription & virgoletta)
                Else
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "Device not programmed (type " & errorList.Item(i).deviceTypeName & ") : " & virgoletta & errorList.Item(i).deviceDescription & virgoletta)
                End If
                programmingIndex += 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "Frame di programmazione N. " & errorList.Item(i).indexInFile & ":" + errorList.Item(i).errorDescription)
                Else
                    lvwPrgSemplifReport.Items.Insert(programmingIndex, "Programming frame N. " & errorList.Item(i).indexInFile & ":" + errorList.Item(i).errorDescription)
                End If
                programmingIndex += 1
                lvwPrgSemplifReport.Items.Insert(programmingIndex, " ")
            Next
        End If
        ' The whole detail log is copied after the summary and the error list, keeping each row's
        ' colour.
        For i As Integer = 0 To lvwPrgSemplifDetails.Items.Count - 1
            programmingIndex += 1
            ' ListViewItem.ToString gives "ListViewItem: {text}". The three Replace calls leave
            ' just the text, and also strip any braces the text itself contained.
            Dim value = lvwPrgSemplifDetails.Items(i).ToString
            Dim itemColor = lvwPrgSemplifDetails.Items(i).ForeColor
            value = value.Replace("{", "")
            value = value.Replace("}", "")
            value = value.Replace("ListViewItem: ", "")
            lvwPrgSemplifReport.Items.Insert(programmingIndex, value)
            lvwPrgSemplifReport.Items.Item(programmingIndex).ForeColor = itemColor
        Next
        End Sub)
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            setPnlPrgLayout("Programmazione terminata", "", "OK", Color.Lime)
        Else
            setPnlPrgLayout("Programming finished", "", "OK", Color.Lime)
        End If

        ' Two presses end the run: OK on the programming panel shows the report, then End on the
        ' report panel resets the form.
        While btnLeftPressed = False   ' attendi la pressione del pulsante OK
            If MyGlobalVariables.globalForm.progGuidata Is Nothing Then         ' uscita improvvisa
                Exit Sub
            End If
            System.Threading.Thread.Sleep(5)
        End While
        btnLeftPressed = False
        RunOnUi(Sub() pnlReporProgSemplif.Visible = True)
        While btnEndPrgSemplifPressed = False   ' attendi la pressione del pulsante OK
            If MyGlobalVariables.globalForm.progGuidata Is Nothing Then     ' uscita improvvisa
                Exit Sub
            End If
            System.Threading.Thread.Sleep(5)
        End While
        btnEndPrgSemplifPressed = False
        ' Lists and panels are reset for a new load. programList is left as it is; the next filter
        ' step clears it.
        RunOnUi(Sub()
        lvwtMsgCheck.Items.Clear()
        lvwPrgSemplifDetails.Items.Clear()
        lvwPrgSemplifReport.Items.Clear()
        errorList.Clear()
        pnlPrgSemplif.Visible = False
        btnPrgStart.Visible = False
        btnGoFilter.Visible = False
        pnlReporProgSemplif.Visible = False
        j = 0
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            lblPrgsSatusPerc.Text = "(" & j & "% completato)"
        Else
            lblPrgsSatusPerc.Text = "(" & j & "% completed)"
        End If
        End Sub)
        IndirectRefreshProgressBar(prgProgSemplif, j)

    End Sub

    ''' <summary>
    ''' Entry point for a programming frame taken from the bus. The byte buffer is stored first
    ''' because checkReceivedMessage reads it. The status written to MessageReceivedCheckErrValue is
    ''' what the worker loop polls.
    ''' </summary>
    Public Sub newProgramMessageFromBus(ByVal aveProgramMsgReceived As Byte(), ByVal aveProgramMsgReceivedAscii As String)
        aveBusProgramMessageReceivedByteBuf = aveProgramMsgReceived       ' ricezione messaggio di programmazione da bus, forza a Tre per 
        MessageReceivedCheckErrValue = checkReceivedMessage()             ' check sul messaggio ricevuto
        ' The ASCII copy is replaced only for an accepted frame, so the log always prints the last
        ' accepted frame, never a rejected one.
        If MessageReceivedCheckErrValue = 1 Then aveBusProgramMessageReceivedAscii = aveProgramMsgReceivedAscii
    End Sub

    ''' <summary>
    ''' Compares the frame just received with the frame being sent and returns a status for the
    ''' worker loop. 1 = accepted, 2 = wrong frame type, 3 = wrong control byte for the current
    ''' phase, 4 = device code mismatch (also shown on the panel and logged), 5 = payload length
    ''' mismatch while waiting for the acknowledge. The checks run in this order and the first
    ''' failing one decides.
    ''' </summary>
    Public Function checkReceivedMessage() As Integer

        Dim CommandToDevice As Integer
        Dim CodSrc As Integer
        Dim CodDst As Integer
        Dim PayLoadLen As Integer
        Dim progStatusPL As Integer
        Dim statusPL As Integer
        Dim aveBusCodeToDevicePL As Integer
        Dim ctFromDevice As Integer
        Dim CodSrcFromDevice As Integer
        Dim CodDstFromDevice As Integer
        Dim PayLoadLenFromDevice As Integer
        Dim progStatusFromDevice As Integer
        Dim statusFromDevice As Integer
        Dim aveBusCodeFromDevice As Integer
        ' Frame type is the top five bits of byte 0, (byte And &HF8) >> 3. Any byte from &H68 to
        ' &H6F gives 13.
        CommandToDevice = (aveBusProgramMessageToSendByteBuf(0) And &HF8) >> 3          ' verifico il comando avebus inviato al frame con funzione bitwise and masking
        CodDst = aveBusProgramMessageToSendByteBuf(5)                                   ' identifico il codice device avebus al quale è inviato il messaggio
        CodSrc = aveBusProgramMessageToSendByteBuf(2)                                   ' identidfico il codice ADD avebus
        ' The outgoing length comes from the high nibble of byte 4 and the incoming one from the
        ' low nibble. A sent &H30 and a received &H03 both give 3 and count as equal.
        PayLoadLen = (aveBusProgramMessageToSendByteBuf(4) And &HF0) >> 4               ' identificola la lunghezza del payload
        progStatusPL = aveBusProgramMessageToSendByteBuf(6)                             ' identifica il payload di stato da inviare a device
        statusPL = aveBusProgramMessageToSendByteBuf(7)                                 ' identifica il payload di stato da inviare a device
        ' Bytes 6 and 7 form the device code, high byte first: &H01, &H2C gives 300. This is the
        ' value looked up as CodAVEBusDec.
        aveBusCodeToDevicePL = progStatusPL * 256 + statusPL                            ' verifico il codice avebus incluso nel frame da inviare
        ctFromDevice = (aveBusProgramMessageReceivedByteBuf(0) And &HF8) >> 3           ' identifico il tipo di frame avebus ricevuto dal bus
        CodSrcFromDevice = aveBusProgramMessageReceivedByteBuf(5)                       ' identifico il codice device avebus che ha inviato il messaggio
        CodDstFromDevice = aveBusProgramMessageReceivedByteBuf(3)                       ' identifico il codice indirizzzo ricevente
        PayLoadLenFromDevice = (aveBusProgramMessageReceivedByteBuf(4) And &HF)         ' identifico la lunghezza del payload
        progStatusFromDevice = aveBusProgramMessageReceivedByteBuf(6)                   ' identiifico lo stato di programmazione ricevuto dal bus
        statusFromDevice = aveBusProgramMessageReceivedByteBuf(7)                       ' identiifico lo stato di payload ricevuto dal bus
        aveBusCodeFromDevice = progStatusFromDevice * 256 + statusFromDevice            ' verifico il codice tipo device ricevuto 

        If ctFromDevice <> 13 Then                                                      'code command received wrongly
            Return 2
        ElseIf Not ((faseDiProgrammazione = 1 And CodSrcFromDevice = &H91) Or (faseDiProgrammazione = 2 And CodSrcFromDevice = &HA9)) Then                             'device address wrong
            Return 3
        ElseIf (faseDiProgrammazione = 1 And (PayLoadLen <> PayLoadLenFromDevice)) Or (progStatusPL <> progStatusFromDevice) Or (statusPL <> statusFromDevice) Then                    ' risposta non confacente al comando programmazione in uscita
            Dim progSemplifDBpnl As DataTable                           ' dABella con descrizione tipo dispositivi da programmazione
            Dim progSemplifViewPan As DataView                          ' DaView su DAtabella con descrizione tipo dispositivi
            Dim tipoPnl As String
            Dim TipoPnlAtteso As String

            progSemplifDBpnl = MyGlobalVariables.globalForm.modules.AveBus.qPannelli
            progSemplifViewPan = New DataView(progSemplifDBpnl)
            ' A code with no row in qPannelli gets an empty name.
            progSemplifViewPan.RowFilter = "CodAVEBusDec = " & aveBusCodeToDevicePL.ToString                 '  aggiusta il filtro
            TipoPnlAtteso = If(progSemplifViewPan.Count > 0, progSemplifViewPan.Item(0).Item("CodiceAVE").ToString, "")

            progSemplifDBpnl = MyGlobalVariables.globalForm.modules.AveBus.qPannelli
            progSemplifViewPan = New DataView(progSemplifDBpnl)
            progSemplifViewPan.RowFilter = "CodAVEBusDec = " & aveBusCodeFromDevice.ToString                     '  aggiusta il filtro
            tipoPnl = If(progSemplifViewPan.Count > 0, progSemplifViewPan.Item(0).Item("CodiceAVE").ToString, "")
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                setPnlPrgLayout("Errore! Tipo dispositivo in programmazione non coerente con quello atteso ", "Atteso dispositivo tipo: " & TipoPnlAtteso & "-" & Hex(aveBusCodeToDevicePL) & ". Rilevato dispositivo tipo: " & tipoPnl & "-" & Hex(aveBusCodeFromDevice), "OK", Color.Red)
                ' listDetailsIndex is shared with the worker loop, which appends with the same
                ' counter, so rows written here stay in order with the worker's rows.
                listDetailsIndex = listDetailsIndex + 1
                lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Errore! Tipo dispositivo in programmazione non coerente con quello atteso ")
                lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
                listDetailsIndex = listDetailsIndex + 1
                lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Atteso dispositivo tipo: " & TipoPnlAtteso & "-" & Hex(aveBusCodeToDevicePL) & ". Rilevato dispositivo tipo: " & tipoPnl & "-" & Hex(aveBusCodeFromDevice))
                lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
            Else
                setPnlPrgLayout("Error! Device type in programming dosn't match with the type waited ", "Device type waited: " & TipoPnlAtteso & "-" & Hex(aveBusCodeToDevicePL) & ". Device type detected " & tipoPnl & "-" & Hex(aveBusCodeFromDevice), "OK", Color.Red)
                listDetailsIndex = listDetailsIndex + 1
                lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Error! Device type in programming dosn't match with the type waited ")
                lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
                listDetailsIndex = listDetailsIndex + 1
                lvwPrgSemplifDetails.Items.Insert(listDetailsIndex, Trim(Now.ToString) + ": Device type waited: " & TipoPnlAtteso & "-" & Hex(aveBusCodeToDevicePL) & ". Device type detected " & tipoPnl & "-" & Hex(aveBusCodeFromDevice))
                lvwPrgSemplifDetails.Items.Item(listDetailsIndex).ForeColor = Color.Red
            End If

            Return 4
        ElseIf (faseDiProgrammazione = 2 And (PayLoadLen <> PayLoadLenFromDevice)) Or (progStatusPL <> progStatusFromDevice) Or (statusPL <> statusFromDevice) Then                 'response do not match command..current or action..
            Return 5
        Else                                                            ' response corrispondente al command ricevuto
            Return 1
        End If
    End Function


    ''' <summary>
    ''' Patches the frame read from file with the address the device reported, then refreshes its
    ''' CRC. The array passed in is changed in place and returned itself. Afterwards the
    ''' programStruct in programList holds the patched bytes, and a retry after an ack timeout
    ''' starts from those bytes.
    ''' </summary>
    Private Function buildFrame(ByVal fileProgramFrame As Byte(), ByVal ReceivedByteBuf As Byte()) As Byte()
        Dim AveModules(fileProgramFrame.Length) As Byte, crcBytes() As Byte     ' buffer contenente il predisposto a ricevere messaggio
        ' Byte 3 of the received stored-data frame goes into byte 2 of the outgoing frame. This
        ' must happen before crcCalc, because byte 2 is inside the summed range.
        fileProgramFrame(2) = ReceivedByteBuf(3)       '  scambio codaddr recuperando l'ADD ricevuto dal device 
        crcBytes = crcCalc(fileProgramFrame)           ' ricalcolo il crc
        ' The last two bytes hold the CRC, high byte first, in the order crcCalc returns them.
        fileProgramFrame(fileProgramFrame.Length - 2) = crcBytes(0)                'crc
        fileProgramFrame(fileProgramFrame.Length - 1) = crcBytes(1)                'crc
        AveModules = fileProgramFrame
        Return AveModules
    End Function

    Private Function modifyCRC(ByVal _aveBusByteBuffer As Byte(), ByVal _aveBusByteBuffeCrc As Byte()) As UInt32
        Console.WriteLine("Premere Y per sostituire CRC con quello corretto, N per proseguire E per uscire dalla programmazione")
        Console.WriteLine("")
        Dim pressedKey As System.ConsoleKeyInfo
        pressedKey = Console.ReadKey(True)
        Select Case pressedKey.Key
            Case Is = ConsoleKey.Y
                _aveBusByteBuffer(_aveBusByteBuffer.Length - 2) = _aveBusByteBuffeCrc(0)
                _aveBusByteBuffer(_aveBusByteBuffer.Length - 1) = _aveBusByteBuffeCrc(1)                  ' sostituito il crc con quello corretot
                Console.WriteLine("CRC sostituito")
                modifyCRC = 1
            Case ConsoleKey.N
                Console.WriteLine("CRC non sostiuito")
                modifyCRC = 2
            Case ConsoleKey.E
                modifyCRC = 3
        End Select
        Console.WriteLine("")
    End Function


    ''' <summary>
    ''' Checksum over every byte except the last two. Each byte is complemented and summed into an
    ''' Integer. The high and low bytes of the sum are then complemented again. Example over
    ''' &amp;H10, &amp;H20: 239 + 223 = 462 = &amp;H01CE, which gives &amp;HFE and &amp;H31.
    ''' </summary>
    Private Function crcCalc(ByVal _aveBusByteBuffer As Byte()) As Byte()
        Dim CRC As Integer                                      ' variabiloe di calcolo crc
        Dim crcBytes(1) As Byte                                 ' contiene il valore del crc calcolato
        CRC = 0
        ' The upper bound Length - 3 leaves out the two trailing CRC bytes, so the result can be
        ' written back into them without feeding into its own sum.
        For i As Integer = 0 To _aveBusByteBuffer.Length - 3
            CRC += Not (_aveBusByteBuffer(i))                   ' accumulo come complemento a 1
        Next
        ' Frames from file are at most 32 bytes (length field masked with &H1F, plus one). At most
        ' 30 bytes of 255 are summed, so the total is at most 7650, whose high byte is 29 and fits
        ' in a Byte.
        crcBytes(0) = CRC >> 8                                  ' isolo primi 8 bit piu significativi
        crcBytes(0) = Not (crcBytes(0))                         ' in complemento ad uno
        crcBytes(1) = (CRC And &HFF)                            '  isolo 8 bit piu significativi

        crcBytes(1) = Not (crcBytes(1))                         'in complemento ad uno
        crcCalc = crcBytes
    End Function

    ''' <summary>
    ''' Checks one frame from file and returns the first failing rule. 1 = fewer than 16 characters,
    ''' 2 = odd character count, 3 = byte count differs from the header length, 4 = frame type not
    ''' 13, 5 = byte 5 not &amp;H99, 0 = all rules pass. errorPhrase turns the number into text.
    ''' </summary>
    Private Function chekMessage(ByVal _aveBusAsciiMessage As String, ByVal _aveBusByteBuffer As Byte()) As Integer
        Dim asciiMessageLen As Integer = _aveBusAsciiMessage.Length
        Dim byteBufferlen As Integer
        Dim errorNumber As Integer = 0                          ' inizialize the error return value
        Dim nonZeroLen As Boolean
        Dim even As Boolean
        Dim correctByteLen As Boolean
        Dim correctFrameType As Boolean
        Dim correctPrgFrameType As Boolean

        ' 16 characters are 8 bytes, enough for every index this method reads (0, 1 and 5) and
        ' for bytes 6 and 7 read by checkFrameList.
        If asciiMessageLen >= 16 Then           ' messagio >=16 caratteri in ASCII bus
            nonZeroLen = True
        Else
            errorNumber = 1
            Return errorNumber
        End If

        If asciiMessageLen Mod 2 = 0 Then       ' messaggio ASCII BUS con numero pari di caratteri
            even = True
        Else
            errorNumber = 2
            Return errorNumber
        End If
        byteBufferlen = _aveBusByteBuffer.Length
        ' The low five bits of byte 1 hold the byte count minus one. 16 characters give 8 bytes,
        ' so byte 1 must end in 7 (&H07, &H27 and so on).
        If byteBufferlen = (_aveBusByteBuffer(1) And &H1F) + 1 Then
            correctByteLen = True               ' lunghezza avebyteBuffer uguale al lenght del messaggio avedichiarata in SSI2
        Else
            errorNumber = 3
            Return errorNumber
        End If
        ' 13 << 3 = &H68, so byte 0 must lie between &H68 and &H6F.
        If ((_aveBusByteBuffer(0) And &HF8) >> 3) = 13 Then
            correctFrameType = True             ' asciiMessageLen=13, command, push o set o advanced serial command
        Else
            errorNumber = 4
            Return errorNumber
        End If
        If _aveBusByteBuffer(5) = &H99 Then
            correctPrgFrameType = True          ' check frame programmazione 
        Else
            errorNumber = 5
            Return errorNumber
        End If
        Return errorNumber
    End Function
    ''' <summary>
    ''' Maps a chekMessage code to text in the current language. A code outside 0 to 6 returns an
    ''' empty string, and the Italian branch also echoes the text to the console.
    ''' </summary>
    Private Function errorPhrase(ByVal _checkMessage As Integer) As String
        Dim errorString As String = ""
        Select Case _checkMessage                ' check del frame ASCII di programmazione contenuto nel file
            Case Is = 0
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("Frame letto da file valido ")
                    errorString = "Frame letto da file valido "
                Else
                    errorString = "Frame from file valid  "
                End If
            Case Is = 1
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("Errore!! Dimensione minima frame non rispettata ")
                    errorString = "Errore!! Dimensione minima frame non rispettata "
                Else
                    errorString = "Error!! Minimum frame size not respected "
                End If
            Case Is = 2
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("Errore!! Il numero di carattteri del frame non può essere dispari ")
                    errorString = "Errore!! Il numero di carattteri del frame non può essere dispari "
                Else
                    errorString = "Error !! The number of characters in the frame cannot be odd"
                End If
            Case Is = 3
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("Errore!! Lunghezza dichiarata nel header non rispettata ")
                    errorString = "Errore!! Lunghezza dichiarata nel header non rispettata "
                Else
                    errorString = "Error!! Length declared in header not respected"
                End If
            Case Is = 4
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine(" Errore!! Tipo frame non di programmazione ")
                    errorString = "Errore!! Tipo frame non di programmazione "
                Else
                    errorString = "Error!! Frame is not a programming frame"
                End If
            Case Is = 5
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("'Errore!! Tipo frame di programmazione non valido ")
                    errorString = "Errore!! Tipo frame di programmazione non valido "
                Else
                    errorString = "Error!! Invalid programming frame type"
                End If
            Case Is = 6
                If MyGlobalVariables.globalForm.iLanguage = 1 Then
                    System.Console.WriteLine("'Errore!! CRC calcolato non coerente con quello contenuto nel frame ")
                    errorString = "Errore!! CRC calcolato non coerente con quello contenuto nel frame "
                Else
                    errorString = "Error!! CRC calculated inconsistent with that contained in the frame"
                End If
        End Select
        System.Console.WriteLine("===========================================================================")
        System.Console.WriteLine("")
        Return errorString
    End Function

    ''' <summary>
    ''' Turns hex text into bytes, two characters per byte. The array always has Length / 2
    ''' elements, and it is returned unfilled when the length check fails.
    ''' </summary>
    Private Function convertAveBusAsciiToAveBusByte(ByVal avebusMessage As Char()) As Byte()
        Dim aveBusAsciiMessageLen As Integer = avebusMessage.Length
        ' "/" divides as Double, and the result is the array's upper bound: 16 characters give 8 -
        ' 1 = 7, so 8 bytes.
        Dim aveBusByteBufferlen As Integer = (aveBusAsciiMessageLen / 2) - 1
        Dim asciiCodeCharacter, hexDigitValue, highHexadecimalNibble, lowHexadecimalNibble As Integer
        Dim LowOrHighIntHexChar As Boolean
        Dim secondCharToConvert As Integer
        Dim ConvertedMessage As Byte
        Dim aveBusByteBuffer(aveBusByteBufferlen) As Byte
        Dim count As Integer
        Dim aveBusAsciiMessageIndexCounter As Integer
        If (aveBusAsciiMessageLen Mod 2 = 0) And (aveBusAsciiMessageLen >= 14) Then             ' controlla il corretto avebusMessage ascii bus by
            LowOrHighIntHexChar = False                                                         ' riposizionamento costruttore  hex cifra
            count = 0
            For aveBusAsciiMessageIndexCounter = 0 To aveBusAsciiMessageLen - 1                             ' ciclo di conversione dei bytes

                'RICONVERTI ASCII TO INTEGER VALUE
                asciiCodeCharacter = System.Convert.ToInt32(avebusMessage(aveBusAsciiMessageIndexCounter))           ' conversione il valore del codiche carattere espresso come ASCII in decimale
                ' Only 0 to 9 and upper-case A to F are recognised, which is why callers
                ' upper-case the text first.
                If asciiCodeCharacter >= Asc("0"c) And asciiCodeCharacter <= Asc("9"c) Then         ' check della cifra in esadecimale
                    hexDigitValue = asciiCodeCharacter - 48                                         ' cifre hex decimali da 0 a 9
                ElseIf asciiCodeCharacter >= Asc("A"c) And asciiCodeCharacter <= Asc("F"c) Then     ' check della cifra in esadecimale
                    hexDigitValue = asciiCodeCharacter - 55                                         ' cifre hex decimali da 10 a 15
                End If

                ' CONVERTI ASCII CODER ENCODING NEL CODICE BYTES
                secondCharToConvert = (aveBusAsciiMessageIndexCounter + 1) Mod 2                ' check della cifra più o meno  significava della cifra esadecimale
                ' Even positions (0, 2, ...) land in lowHexadecimalNibble; odd positions land in
                ' highHexadecimalNibble and trigger the byte build.
                If secondCharToConvert = 0 Then
                    highHexadecimalNibble = hexDigitValue                                           ' copio il risultato nel primo nibble alto
                    LowOrHighIntHexChar = True                                                      ' pongo a true il bit di separazione delle cifre
                Else
                    lowHexadecimalNibble = hexDigitValue                                            ' salvo il secondoo nibble
                End If
                If LowOrHighIntHexChar = True Then                                                  ' se è la seconda cifra converto 
                    LowOrHighIntHexChar = False                                                     ' cambio il bit per la gestione del prossimo aveBusAsciiMessage
                    ' The first character of each pair ends up in the upper four bits: "A5" gives
                    ' 10 << 4 Or 5 = &HA5.
                    ConvertedMessage = highHexadecimalNibble Or (lowHexadecimalNibble << 4)         ' ruoto a sinistra di 4 bit per accosatre la vecchia cifra (del piè signif) al nibble meno significativo del primo byte
                    aveBusByteBuffer(count) = ConvertedMessage                                      ' carica il byttes converto sull' avebusByteAsciiMessage
                    count += 1
                End If
            Next
        End If
        Return aveBusByteBuffer
    End Function

    ''' <summary>
    ''' Writes two hex digits per byte into asciiBuffer, high nibble first. The buffer must hold at
    ''' least twice byteBuffer.Length characters.
    ''' </summary>
    Private Sub convertAveBusByteToAveBusAscii(ByVal byteBuffer As Byte(), ByRef asciiBuffer As Char())
        Dim _bufferLen As Integer = byteBuffer.Length
        Dim _aveBusAsciiMessageLen As Integer = _bufferLen * 2                  ' definizione lungheza in caratteri ascii del messggio ricevuto 
        Dim i As Integer
        Dim asciiIndex As Integer                                               ' indice di posizione nell'array in Ascii
        Dim asciiCode As Integer                                                ' variabile intera conterenete il valore del codice della cifra esadecimale
        Dim LowOrHighIntHexChar As Boolean                                      ' variabile logica di sservizio 
        Dim asciiChar As Char                                               ' variabile stringa conterente la cifra esadecimale in ASCII
        Dim hexValue As Integer                                                 ' contiene il valore esadecimale convertito in decimale
        ' si converte il codice in ASCII

        ' ciclo di controllo su tutto il messaggio 

        For i = 0 To _bufferLen - 1
            hexValue = (byteBuffer(i) And &HF0) >> 4                            ' Isola la parte alta dei 4 bit più significativi
            asciiCode = hexValue And &HF                                        ' cifre hex decimali da 0 al 15 prende i 4 bit meno significativi del byteasciiCode
            asciiChar = Chr(toASCII(asciiCode))                                 ' recupero la cifra asci in HEX def                      
            asciiBuffer(asciiIndex) = asciiChar                                 ' copio il carattere nella posizione corrente
            asciiIndex += 1
            hexValue = byteBuffer(i) And &HF                                    ' azzera la parte alta dei 4 bit più significativi
            asciiCode = hexValue And &HF
            asciiChar = Chr(toASCII(asciiCode))
            asciiBuffer(asciiIndex) = asciiChar
            asciiIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' 10 + 87 = 97, a lower-case "a", so digits above 9 come out lower case;
    ''' AveBusASCIIFrameToPrint upper-cases them. Values outside 0 to 15 return 0.
    ''' </summary>
    Function toASCII(ByVal Value As Integer) As Integer
        If Value >= 0 And Value <= 9 Then
            toASCII = Value + 48    '' da 0 a 9
        ElseIf Value >= 10 And Value <= 15 Then
            toASCII = Value + 87    '' da A a F
        End If
    End Function

    ''' <summary>
    ''' Adds a space after every second character: "a51f" prints as "A5 1F ".
    ''' </summary>
    Public Function AveBusASCIIFrameToPrint(ByVal asciiBuffer As Char()) As Object
        Dim String_variable As String = ""
        Dim i As Integer
        For i = 0 To asciiBuffer.Length - 1
            String_variable = String_variable & asciiBuffer(i)
            If i Mod 2 <> 0 Then  ' se è dispari mette lo spazio
                String_variable = String_variable & " "
            End If
        Next
        Return String_variable.ToUpper
    End Function

#End Region

#Region "Event for Key pressing"
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Is = Keys.Y
                keyPressed = "Y"
            Case Is = Keys.N
                keyPressed = "N"
        End Select
    End Sub
#End Region

#Region "Pannello programmazione guidata semplificato"
    Private Sub btnOpenPrgDetails_Click_1(sender As Object, e As EventArgs)
        lvwPrgSemplifDetails.Visible = Not lvwPrgSemplifDetails.Visible
        ' OPEN TEH LISTVIEW PROGRAMMING DETAILS BUTTON

    End Sub

    ''' <summary>
    ''' Sets both prompt texts and the left button together. All three go through BeginInvoke, so
    ''' the worker thread can call this.
    ''' </summary>
    Public Sub setPnlPrgLayout(ByVal stringToPrintTop As String, ByVal stringToPrintBottom As String, ByVal btnText As String, ByVal color As Color)

        IndirectRefreshLabel(txtPrgGuidataTop, stringToPrintTop, color, True)
        IndirectRefreshLabel(txtPrgGuidataBottom, stringToPrintBottom, color, True)
        IndirectRefreshButton(btnLeft, btnText, color, True)
    End Sub

#End Region


    Private Sub btnDetailsView_Click(sender As Object, e As EventArgs) Handles btnPgrDetailsView.Click
        lvwPrgSemplifDetails.Visible = Not lvwPrgSemplifDetails.Visible
    End Sub

#Region "pannello"

    Private Delegate Sub RefreshProgressBarDelegate(ByVal PB As ProgressBar, ByVal value As Integer)
    Private Delegate Sub RefreshLabelDelegate(ByVal lbl As Label, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshButtonlDelegate(ByVal btn As Button, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshImageDelegate(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)

    ''' <summary>
    ''' BeginInvoke queues the change on the control's UI thread and returns at once. Calls from one
    ''' thread run in the order they were queued, and the control's handle must already exist.
    ''' </summary>
    Private Sub IndirectRefreshProgressBar(ByVal PB As ProgressBar, ByVal value As Integer)
        PB.BeginInvoke(New RefreshProgressBarDelegate(AddressOf RealRefreshProgressBar), PB, value)
    End Sub

    Private Sub RealRefreshProgressBar(ByVal PB As ProgressBar, ByVal value As Integer)
        PB.Value = value
    End Sub

    Private Sub IndirectRefreshLabel(ByVal lbl As Label, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)
        lbl.BeginInvoke(New RefreshLabelDelegate(AddressOf RealRefreshLabelDelegate), lbl, text, foreColore, visibleFlag)
    End Sub

    Private Sub RealRefreshLabelDelegate(ByVal lbl As Label, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
        lbl.Text = text
        lbl.ForeColor = foreColor
        lbl.Visible = visibleFlag
    End Sub

    Private Sub IndirectRefreshButton(ByVal btn As Button, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)
        btn.BeginInvoke(New RefreshButtonlDelegate(AddressOf RealRefreshButtonDelegate), btn, text, foreColore, visibleFlag)
    End Sub

    Private Sub RealRefreshButtonDelegate(ByVal btn As Button, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
        btn.Text = text
        btn.ForeColor = foreColor
        btn.Visible = visibleFlag
    End Sub

    Private Sub IndirectRefreshPicture(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)
        picture.BeginInvoke(New RefreshImageDelegate(AddressOf RealRefreshImageDelegate), picture, visibleFlag, pictureAdr)
    End Sub

    ''' <summary>
    ''' Loads the device image from the resources folder next to the executable; any failure shows
    ''' NoPhotoAvail instead.
    ''' </summary>
    Private Sub RealRefreshImageDelegate(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)
        picture.Visible = visibleFlag
        Try
            picture.Load(My.Application.Info.DirectoryPath & "\resources\" & pictureAdr)
        Catch ex As Exception
            picture.Image = My.Resources.NoPhotoAvail
        End Try
    End Sub

    Private Sub RunOnUi(ByVal action As Action)
        If Me.InvokeRequired Then
            Me.Invoke(action)
        Else
            action()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Writes each report row as one line of text; StreamWriter(path) overwrites an existing file.
    ''' The same Replace calls as in the worker strip the "ListViewItem: {...}" wrapper, braces
    ''' inside the text included.
    ''' </summary>
    Private Sub btnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveLog.Click
        Dim path As String
        Dim fileToWrite As String
        Dim ProgramLogList As String
        Dim filetoSave As New SaveFileDialog
        filetoSave.InitialDirectory = My.Application.Info.DirectoryPath
        filetoSave.Filter = "(*.txt)|*.TXT"
        If filetoSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            path = filetoSave.FileName
            Dim sw As New StreamWriter(path)
            For i As Integer = 0 To lvwPrgSemplifReport.Items.Count - 1
                ProgramLogList = lvwPrgSemplifReport.Items(i).ToString
                ProgramLogList = ProgramLogList.Replace("{", "")
                ProgramLogList = ProgramLogList.Replace("}", "")
                ProgramLogList = ProgramLogList.Replace("ListViewItem: ", "")
                fileToWrite = ProgramLogList
                sw.WriteLine(fileToWrite)
            Next
            sw.Close()
            If MyGlobalVariables.globalForm.iLanguage = 1 Then
                frmMainMDI.newMsgBox(Color.DarkGreen, "Salvataggio rapporto", "Salvataggio rapporto di programmazione avvenuto correttamente", My.Resources.iDatabase, False, False)
            Else
                frmMainMDI.newMsgBox(Color.DarkGreen, "Report saving", "Programming report was saved successfully", My.Resources.iDatabase, False, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Read by the last wait in the worker thread, which then resets the form.
    ''' </summary>
    Private Sub btnEndPrgSemplif_Click(sender As Object, e As EventArgs) Handles btnEndPrgSemplif.Click
        btnEndPrgSemplifPressed = True
    End Sub

#Region "Timeout timer manage"

    Private Sub timeoutTimer_Tick(sender As Object, e As EventArgs)
        TimeOutAck = True
    End Sub

#End Region

    Private Sub btnLoadFromSupervisor_Click(sender As Object, e As EventArgs) Handles btnLoadFromSupervisor.Click
        lvwtMsgCheck.Visible = True
        lvwtDevSelect.Visible = False
        btnPrgStart.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False
        loadPrgFileFromSupervisor()
    End Sub

    Private Sub btnLoadPrgFile_MouseEnter(sender As Object, e As EventArgs) Handles btnLoadPrgFile.MouseEnter
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            buttonToolTip.SetToolTip(btnLoadPrgFile, "Leggi file da PC")
        Else
            buttonToolTip.SetToolTip(btnLoadPrgFile, "Read file from PC")
        End If
    End Sub

    Private Sub btnLoadFromSupervisor_MouseEnter(sender As Object, e As EventArgs) Handles btnLoadFromSupervisor.MouseEnter
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            buttonToolTip.SetToolTip(btnLoadFromSupervisor, "Leggi file da supervisore " + MyGlobalVariables.globalForm.serial.txtIPAddress.Text)
        Else
            buttonToolTip.SetToolTip(btnLoadFromSupervisor, "Read file from supervisor" + MyGlobalVariables.globalForm.serial.txtIPAddress.Text)
        End If
    End Sub

    ''' <summary>
    ''' One flag serves as Skip, as OK after an error or timeout, and as OK at the end. Its meaning
    ''' depends on which wait loop the worker is in.
    ''' </summary>
    Private Sub btnLeft_Click(sender As Object, e As EventArgs) Handles btnLeft.Click
        btnLeftPressed = True
    End Sub

    Private Sub btnSaveLog_MouseEnter(sender As Object, e As EventArgs) Handles btnSaveLog.MouseEnter
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            buttonToolTip.SetToolTip(btnSaveLog, "Salva log programmazione")
        Else
            buttonToolTip.SetToolTip(btnSaveLog, "Save programming log")
        End If
    End Sub

    Private Sub btnPrgStart_MouseEnter(sender As Object, e As EventArgs) Handles btnPrgStart.MouseEnter
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            buttonToolTip.SetToolTip(btnPrgStart, "Programmazione dispositivi ")
        Else
            buttonToolTip.SetToolTip(btnPrgStart, "Devices programming")
        End If
    End Sub

    Private Sub btnGoFilter_MouseEnter(sender As Object, e As EventArgs) Handles btnGoFilter.MouseEnter
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            buttonToolTip.SetToolTip(btnGoFilter, "Avanti")
        Else
            buttonToolTip.SetToolTip(btnGoFilter, "Go")
        End If
    End Sub
End Class
