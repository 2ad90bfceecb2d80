Public Class frmRoutine
    ' Members
    Public myRoutineDb As DataTable
    Private myRoutineMapComboboxCollection As New List(Of ComboBox)
    Private myRoutineMapWebviewCollection As New List(Of DataView)

    Private objView1 As DataView
    Private objView2 As DataView
    Private objView3 As DataView
    Private objView4 As DataView
    Private objView5 As DataView
    Private objView6 As DataView
    Private objView7 As DataView
    Private objView8 As DataView
    Private objView9 As DataView
    Private objView10 As DataView
    Private objView11 As DataView
    Private objView12 As DataView
    Private objView13 As DataView
    Private objView14 As DataView
    Private objView15 As DataView
    Private objView16 As DataView

    Private tb As New DataTable
    Private tbSceneUp As New DataTable
    Private tbSceneDown As New DataTable
    Private tbAddrUp As New DataTable
    Private tbAddrDown As New DataTable
    Private tbCmdUp As New DataTable
    Private tbCmdDown As New DataTable

    Dim routineCommandFrame(30) As Byte
    Dim routineInfoDataRequestFrame(13) As Byte

    Dim routineAckWaitingFlag As Boolean = False
    Dim routineDataResponseWaitingFlag As Boolean = False
    ''' <summary>
    ''' This is 40 ticks of 100 ms for both waits.
    ''' </summary>
    Dim timerOverflow As Integer = 40
    Dim timeoutCounter As Integer
#Region "UI Routines"

    Private Sub frmRoutine_Enter(sender As Object, e As EventArgs) Handles Me.Enter

        ' The command index group is disabled for UABC 003C each time the form is entered.
        If lblRoutineUabcValue.Text = "003C" Then
            grpRoutineCommand.Enabled = False
        Else
            grpRoutineCommand.Enabled = True
        End If
    End Sub

    Sub New()
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' This must run only once per form. A second call would add the "Text" and "Value" columns
    ''' again, and DataTable rejects that with DuplicateNameException.
    ''' </summary>
    Public Sub routineFormInit()
        ' init Combobox and didplay params for each device in GUI combos
        'time, time dow, backcolor, text,...

        cmbRoutineCommandIdx.DisplayMember = "Text"
        cmbRoutineCommandIdx.ValueMember = "Value"

        ' Routyne Form Init section
        ' for combos od Routine for selection
        '-------------------------------------
        cmbRoutineMapElementUpF3.DisplayMember = "Text"
        cmbRoutineMapElementUpF3.ValueMember = "Value"
        cmbRoutineMapElementDownF3.DisplayMember = "Text"
        cmbRoutineMapElementDownF3.ValueMember = "Value"

        cmbRoutineMapAddrUpF4.DisplayMember = "Text"
        cmbRoutineMapAddrUpF4.ValueMember = "Value"
        cmbRoutineMapAddrDownF4.DisplayMember = "Text"
        cmbRoutineMapAddrDownF4.ValueMember = "Value"
        cmbRoutineMapActionUpF4.DisplayMember = "Text"
        cmbRoutineMapActionUpF4.ValueMember = "Value"
        cmbRoutineMapActionDownF4.DisplayMember = "Text"
        cmbRoutineMapActionDownF4.ValueMember = "Value"

        ' Build table1
        '---------------------------------------
        tb.Columns.Add("Text", GetType(String))
        tb.Columns.Add("Value", GetType(Int32))
        tb.Rows.Add("Nessuan azione", 0)
        tb.Rows.Add("1", 1)
        tb.Rows.Add("2", 2)
        tb.Rows.Add("3", 3)
        tb.Rows.Add("4", 4)
        tb.Rows.Add("5", 5)
        tb.Rows.Add("6", 6)
        tb.Rows.Add("7", 7)
        tb.Rows.Add("8", 8)
        tb.Rows.Add("9", 9)
        tb.Rows.Add("10", 10)
        tb.Rows.Add("11", 11)
        tb.Rows.Add("12", 12)
        tb.Rows.Add("13", 13)
        tb.Rows.Add("14", 14)
        tb.Rows.Add("15", 15)
        tb.Rows.Add("16", 16)

        cmbRoutineCommandIdx.DataSource = tb

        ' Build table2 Up Scene (Routine)
        '----------------------------------------------
        tbSceneUp.Columns.Add("Text", GetType(String))
        tbSceneUp.Columns.Add("Value", GetType(Int32))
        tbSceneUp.Rows.Add("Nessuna azione", 0)
        ' Populate Combo Simple buttons Up
        For iAddressOpt As Integer = 1 To 15
            ' Scene values stop at 15 because they are packed into one nibble of byte 11.
            tbSceneUp.Rows.Add(Int(iAddressOpt), iAddressOpt)
        Next
        cmbRoutineMapElementUpF3.DataSource = tbSceneUp
        ' Build table3 Down Scene (Routine)
        '----------------------------------------------
        tbSceneDown.Columns.Add("Text", GetType(String))
        tbSceneDown.Columns.Add("Value", GetType(Int32))
        tbSceneDown.Rows.Add("Nessuna azione", 0)
        ' Populate Combo Simple buttons Down
        For iAddressOpt As Integer = 1 To 15
            tbSceneDown.Rows.Add(Int(iAddressOpt), iAddressOpt)
        Next
        cmbRoutineMapElementDownF3.DataSource = tbSceneDown

        ' Build table4, Up address multiact
        '----------------------------------------------
        tbAddrUp.Columns.Add("Text", GetType(String))
        tbAddrUp.Columns.Add("Value", GetType(Int32))
        tbAddrUp.Rows.Add("Nessun indirizzo", 0)
        ' Populate Combo Simple buttons Up (!!!) 239 address optimum
        For iAddressOpt As Integer = 1 To 239
            ' Addresses 1 to 239 are shown in hex, so 239 shows as "EF". The value keeps the
            ' number and is sent as one byte.
            tbAddrUp.Rows.Add(Hex(iAddressOpt), iAddressOpt)
        Next
        cmbRoutineMapAddrUpF4.DataSource = tbAddrUp

        ' Build table5 Down address multiact
        '----------------------------------------------
        tbAddrDown.Columns.Add("Text", GetType(String))
        tbAddrDown.Columns.Add("Value", GetType(Int32))
        tbAddrDown.Rows.Add("Nessun indirizzo", 0)
        ' Populate Combo Simple buttons Down (!!!) 239 address optimum
        For iAddressOpt As Integer = 1 To 239
            tbAddrDown.Rows.Add(Hex(iAddressOpt), iAddressOpt)
        Next
        cmbRoutineMapAddrDownF4.DataSource = tbAddrDown

        ' Build table6 Action Up (commands no action, on, toggle, off, up, down)
        '------------------------------------------------------------------------
        tbCmdUp.Columns.Add("Text", GetType(String))
        tbCmdUp.Columns.Add("Value", GetType(Int32))
        tbCmdUp.Rows.Add("Nessuna azione", 0)
        tbCmdUp.Rows.Add("Luce ON", 1)
        tbCmdUp.Rows.Add("Luce Toogle", 2)
        tbCmdUp.Rows.Add("Luce OFF", 3)
        tbCmdUp.Rows.Add("Tapparella SU", 4)
        tbCmdUp.Rows.Add("Tapparella GIU", 5)
        cmbRoutineMapActionUpF4.DataSource = tbCmdUp

        ' Build table7 Action Down (commands no action, on, toggle, off, up, down)
        '-----------------------------------------------------------------------
        tbCmdDown.Columns.Add("Text", GetType(String))
        tbCmdDown.Columns.Add("Value", GetType(Int32))
        tbCmdDown.Rows.Add("Nessuna azione", 0)
        tbCmdDown.Rows.Add("Luce ON", 1)
        tbCmdDown.Rows.Add("Luce Toogle", 2)
        tbCmdDown.Rows.Add("Luce OFF", 3)
        tbCmdDown.Rows.Add("Tapparella SU", 4)
        tbCmdDown.Rows.Add("Tapparella GIU", 5)
        cmbRoutineMapActionDownF4.DataSource = tbCmdDown

        ' for Button Event Routine
        '-----------------------------
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement1)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement2)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement3)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement4)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement5)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement6)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement7)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement8)

        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement9)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement10)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement11)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement12)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement13)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement14)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement15)
        myRoutineMapComboboxCollection.Add(cmbRoutineMapElement16)

        ' Init the collection to hold DataView references
        myRoutineMapWebviewCollection.Add(objView1)
        myRoutineMapWebviewCollection.Add(objView2)
        myRoutineMapWebviewCollection.Add(objView3)
        myRoutineMapWebviewCollection.Add(objView4)
        myRoutineMapWebviewCollection.Add(objView5)
        myRoutineMapWebviewCollection.Add(objView6)
        myRoutineMapWebviewCollection.Add(objView7)
        myRoutineMapWebviewCollection.Add(objView8)
        myRoutineMapWebviewCollection.Add(objView9)
        myRoutineMapWebviewCollection.Add(objView10)
        myRoutineMapWebviewCollection.Add(objView11)
        myRoutineMapWebviewCollection.Add(objView12)
        myRoutineMapWebviewCollection.Add(objView13)
        myRoutineMapWebviewCollection.Add(objView14)
        myRoutineMapWebviewCollection.Add(objView15)
        myRoutineMapWebviewCollection.Add(objView16)

    End Sub

    ' Routine Form Tab Routine
    ' Form Elements Event routine and functions
    '--------------------------------------------
    Private Sub btnRoutineCommand_Click(sender As System.Object, e As System.EventArgs) Handles btnRoutineCommand.Click
        routineCommand()
    End Sub

    Private Sub btnRoutineInfoDataReq_Click(sender As System.Object, e As System.EventArgs) Handles btnRoutineInfoDataReq.Click
        routineInfoDataReq()
    End Sub

    Private Sub btnRoutinePageExit_Click(sender As System.Object, e As System.EventArgs) Handles btnRoutinePageExit.Click
        closeRoutinePage()
        ' This re-enables the group that frmRoutine_Enter or fillRoutinePageDeviceInfo may have
        ' disabled.
        grpRoutineCommand.Enabled = True
    End Sub

    Sub fillRoutinePageDeviceInfo()
        grpRoutine.Text = frmMainMDI.getLanguageText(570, 255) + " " + frmMainMDI.details.lblDispositivo.Text
        grpRoutineDevInfo.Text = frmMainMDI.getLanguageText(571, 255)
        lblRoutineUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lblRoutineAveAddressTitle.Text = frmMainMDI.getLanguageText(572, 255)
        lblRoutineAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) + Hex(frmMainMDI.modules.AddLCh1.Value.ToString)
        lblRoutineUidValue.Text = frmMainMDI.details.txbUid.Text

        ' disable comand section of routy also for channel 2 22/10/2019
        If lblRoutineUabcValue.Text = "0030" And frmMainMDI.getNumberOfFuntionForThisDevice() = "4" And frmMainMDI.modules.cmbFunzioneCh1.SelectedValue > 2 Then       ' for TWS 4 button dispositive

            grpRoutineCommand.Visible = False
            ' The TWS layout hides the standard groups and shows one of the two scene panels in
            ' their place.
            grpRoutineMap.Visible = False

            ' map commands
            If frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 3 Then
                grpRoutineMap.Text = frmMainMDI.getLanguageText(705, 255)
                grpSceneComandatelblF4_4425053STW.Visible = False
                grpSceneComandatelblF3_4425053STW.Visible = True
                grpSceneComandatelblF3_4425053STW.Text = frmMainMDI.getLanguageText(716, 255)
                lblUpF3_4425053STW.Text = frmMainMDI.getLanguageText(718, 255)
                lblDownF3_4425053STW.Text = frmMainMDI.getLanguageText(719, 255)
            ElseIf frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 4 Then
                grpRoutineMap.Text = frmMainMDI.getLanguageText(706, 255)
                grpSceneComandatelblF3_4425053STW.Visible = False
                grpSceneComandatelblF4_4425053STW.Visible = True
                grpSceneComandatelblF4_4425053STW.Text = frmMainMDI.getLanguageText(717, 255)
                lblUpF4_4425053STW.Text = frmMainMDI.getLanguageText(718, 255)
                lblDownF4_4425053STW.Text = frmMainMDI.getLanguageText(719, 255)
                lblAdrF4_4425053STW.Text = frmMainMDI.getLanguageText(714, 255)
                lblActionF4_4425053STW.Text = frmMainMDI.getLanguageText(715, 255)
                ' Language texts overwrite rows by position. tbCmdUp and tbCmdDown must keep the
                ' six rows 0 to 5 in the order built in routineFormInit.
                tbCmdUp.Rows(0).SetField(0, frmMainMDI.getLanguageText(708, 255))
                tbCmdUp.Rows(1).SetField(0, frmMainMDI.getLanguageText(709, 255))
                tbCmdUp.Rows(2).SetField(0, frmMainMDI.getLanguageText(710, 255))
                tbCmdUp.Rows(3).SetField(0, frmMainMDI.getLanguageText(711, 255))
                tbCmdUp.Rows(4).SetField(0, frmMainMDI.getLanguageText(712, 255))
                tbCmdUp.Rows(5).SetField(0, frmMainMDI.getLanguageText(713, 255))
                tbCmdDown.Rows(0).SetField(0, frmMainMDI.getLanguageText(708, 255))
                tbCmdDown.Rows(1).SetField(0, frmMainMDI.getLanguageText(709, 255))
                tbCmdDown.Rows(2).SetField(0, frmMainMDI.getLanguageText(710, 255))
                tbCmdDown.Rows(3).SetField(0, frmMainMDI.getLanguageText(711, 255))
                tbCmdDown.Rows(4).SetField(0, frmMainMDI.getLanguageText(712, 255))
                tbCmdDown.Rows(5).SetField(0, frmMainMDI.getLanguageText(713, 255))
            End If
        Else
            grpSceneComandatelblF3_4425053STW.Visible = False
            grpSceneComandatelblF4_4425053STW.Visible = False

            ' standard commands
            grpRoutineCommand.Visible = True
            grpRoutineMap.Visible = True

            grpRoutineCommand.Text = frmMainMDI.getLanguageText(577, 255)
            grpRoutineMap.Text = frmMainMDI.getLanguageText(578, 255)
            btnRoutineInfoDataReq.Text = frmMainMDI.getLanguageText(579, 255)
            ' Only row 0 of the index list is translated. The other rows are plain numbers.
            tb.Rows(0).SetField(0, frmMainMDI.getLanguageText(580, 255))
        End If

        ' This applies after either branch, so 0035 and 0036 devices can never pick a command
        ' index here.
        If frmMainMDI.details.lblUABC.Text = "0035" Or frmMainMDI.details.lblUABC.Text = "0036" Then
            grpRoutineCommand.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Function to reset routine page elements
    ''' </summary>
    ''' 
    Sub fillComboboxesDefaultValuesForSelectedDevice()

        ' Command Index Combo
        '----------------------------
        cmbRoutineCommandIdx.SelectedValue = 0

        ' RoutineMap Combos
        '--------------------------------------------------
        myRoutineDb = frmMainMDI.AveBusDataSet.Routine
        For iRoutineMapId As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
            ' Init the collection to hold DataView references
            myRoutineMapWebviewCollection(iRoutineMapId) = New DataView(myRoutineDb)
            ' A current row in dgwPanels is required. Only rows of that panel with Parametro 1 are
            ' listed, sorted by ID.
            myRoutineMapWebviewCollection(iRoutineMapId).RowFilter = "Pannello = " + frmMainMDI.modules.dgwPanels.CurrentRow.Cells("ID").FormattedValue.ToString() + " AND Parametro = " & 1
            myRoutineMapWebviewCollection(iRoutineMapId).Sort = "ID"

            With myRoutineMapComboboxCollection(iRoutineMapId)
                .DataSource = myRoutineMapWebviewCollection(iRoutineMapId)
                ' The display column is chosen by the language index.
                .DisplayMember = "DescrParametroL" & frmMainMDI.iLanguage
                .Enabled = True
                .ValueMember = "ValoreParametro"
            End With
        Next


    End Sub

#End Region

    Public Sub closeRoutinePage()
        Me.Hide()
        ' The frame builders parse these labels, so fillRoutinePageDeviceInfo must refill them
        ' before the next send.
        resetRoutinePageDeviceInfo()
    End Sub

    ''' <summary>
    ''' Function to reset routine page elements
    ''' </summary>
    ''' 
    Private Sub resetRoutinePageDeviceInfo()
        lblRoutineUabcValue.Text = ""
        lblRoutineAveAddressValue.Text = ""
        lblRoutineUidValue.Text = ""
    End Sub

    ''' <summary>
    ''' Function to disable routine page elements while sending strings
    ''' </summary>
    ''' 
    Public Sub disablePageElements()
        lblRoutineProgResult.Visible = False
        btnRoutineInfoDataReq.Enabled = False
        btnRoutineCommand.Enabled = False
        btnRoutinePageExit.Enabled = False

        ' Routine command index
        cmbRoutineCommandIdx.Enabled = False

        ' Routine Map combos
        For iRoutineMapIdx As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
            myRoutineMapComboboxCollection(iRoutineMapIdx).Enabled = False
        Next

        ' "WAIT..." stays until routineProgDrawResult replaces it. enablePageElements does not
        ' touch the label.
        lblRoutineProgResult.ForeColor = Color.Beige
        lblRoutineProgResult.Text = "WAIT..."
        lblRoutineProgResult.Visible = True
    End Sub

    ''' <summary>
    ''' Function to enable routine page elements once resul was evaluated
    ''' </summary>
    ''' 
    Public Sub enablePageElements()
        ' Routine command index
        cmbRoutineCommandIdx.Enabled = True
        ' Routine Map combos
        For iRoutineMapIdx As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
            myRoutineMapComboboxCollection(iRoutineMapIdx).Enabled = True
        Next

        btnRoutineInfoDataReq.Enabled = True
        btnRoutineCommand.Enabled = True
        btnRoutinePageExit.Enabled = True
    End Sub

#Region "Command"
    Public Sub routineCommand()

        ' construct and send string for Routine Command
        Array.Clear(routineCommandFrame, 0, routineCommandFrame.Length)
        ' The frame is kept in a field because the acknowledge check compares the reply's address,
        ' type, UABC and payload with it.
        routineCommandFrame = createRoutineCommandFrame()
        Call routineSendMessage(routineCommandFrame)
        ' The flag must be set before the thread starts, because the thread exits as soon as it
        ' finds the flag false.
        routineAckWaitingFlag = True
        Dim threadRoutineAckWaiting As New Threading.Thread(AddressOf _threadRoutineAckWaiting)
        threadRoutineAckWaiting.Start()
    End Sub

    Function createRoutineCommandFrame() As Byte()
        Dim tmpCommandFrame(29) As Byte
        tmpCommandFrame(0) = &H78
        ' Byte 1 holds the index of the last byte. This frame is 30 bytes long, so the value is
        ' &H1D = 29.
        tmpCommandFrame(1) = &H1D
        ' The address label must parse to a value from 0 to FF to fit this byte. The reply's emetA
        ' is compared with it.
        tmpCommandFrame(2) = Int32.Parse(lblRoutineAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)

        tmpCommandFrame(3) = 1

        ' Avebus devices code type
        ' ATTENZIONE: per gestire i moduli della TWS con 4 canali come 2 dispositivi verificare che non ci sia un colostro con quanto messo in atto nella routine
        ' Cerca nella parte riportata qua sotto nel buildpage
        ' If frmMainMDI.details.lblTypeVal.Text = "1A" Then ..... And si ferma l'analisi del messaggio navigando verso il pannello.
        tmpCommandFrame(4) = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 ' <<4 per spostare i 4 bit del tipo dispositivo

        ' Message type de raquest
        tmpCommandFrame(5) = &H52 ' R
        ' Bytes 5 and 6 are the message type. 'R','C' asks to program, and the reply type is read
        ' back from byte 6.
        tmpCommandFrame(6) = &H43 ' C

        ' Message payload (command and its status)
        tmpCommandFrame(7) = 0
        tmpCommandFrame(8) = 0

        ' The UABC is split into a high and a low byte, so "0035" gives 00 and 35. The reply's
        ' bytes 9 and 10 must match these.
        tmpCommandFrame(9) = Int32.Parse(lblRoutineUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8    ' ricavare spostando di 8 bit verso destra
        tmpCommandFrame(10) = Int32.Parse(lblRoutineUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And 255    ' And con FF

        ' if TWS and channel 2 add 1 at command because in radio is the same as channel 1
        If tmpCommandFrame(9) = 0 And tmpCommandFrame(10) = &H30 And frmMainMDI.getNumberOfFuntionForThisDevice() = "4" And frmMainMDI.modules.cmbFunzioneCh1.SelectedValue > 2 Then       ' for TWS 4 button dispositive

            ' This layout is used only for UABC 0030 on a device with four functions and a
            ' function above 2. fillRoutinePageDeviceInfo and routineFillPage test the same
            ' condition to show and fill the matching panel, so all three must change together.
            If frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 3 Then
                ' The up scene goes in the high nibble and the down scene in the low nibble. Both
                ' lists stop at 15, so each fits in 4 bits. Up 3 and down 5 give &H35.
                tmpCommandFrame(11) = (cmbRoutineMapElementUpF3.SelectedValue << 4) Or cmbRoutineMapElementDownF3.SelectedValue
            ElseIf frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 4 Then
                ' Function 4 uses bytes 12 to 15 as address and action pairs, up first, then down.
                ' Byte 11 stays zero.
                tmpCommandFrame(12) = CType(cmbRoutineMapAddrUpF4.SelectedValue, Byte)
                tmpCommandFrame(13) = CType(cmbRoutineMapActionUpF4.SelectedValue, Byte)
                tmpCommandFrame(14) = CType(cmbRoutineMapAddrDownF4.SelectedValue, Byte)
                tmpCommandFrame(15) = CType(cmbRoutineMapActionDownF4.SelectedValue, Byte)
            End If
        Else
            ' standard condition
            tmpCommandFrame(11) = CType(cmbRoutineCommandIdx.SelectedValue, Byte)
            ' Bytes 12 to 27 hold the 16 map values and end just before the CRC at 28 and 29. Each
            ' SelectedValue must fit in a byte.
            For iRoutineMapIdx As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
                tmpCommandFrame(12 + iRoutineMapIdx) = myRoutineMapComboboxCollection(iRoutineMapIdx).SelectedValue
            Next
        End If

        Dim tmpbytesCRC() As Byte
        ' Assign calculated value to the buffer second last byte 
        tmpbytesCRC = SupportFunctionsClass.crcCalc(tmpCommandFrame, 0)
        tmpCommandFrame(tmpCommandFrame.Length - 2) = tmpbytesCRC(0)
        ' Assign calculated value to the buffer last byte 
        tmpCommandFrame(tmpCommandFrame.Length - 1) = tmpbytesCRC(1)

        createRoutineCommandFrame = tmpCommandFrame
    End Function

    ''' <summary>
    ''' Thread function to wait ACK
    ''' </summary>
    ''' 
    Private Sub _threadRoutineAckWaiting()
        Do
            ' every 100 millis check for the flag and do not wait longer, than timeoutCounter
            System.Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmRoutine: TimeOut ROUTINE ACKNOWLEDGE")
                routineAckWaitingFlag = False
                routineProgDrawResult(routineResult.PRG_TIMEOUT)
                timeoutCounter = 0
                Exit Sub
            Else
                If Not (routineAckWaitingFlag) Then
                    timeoutCounter = 0
                    Exit Sub
                End If
            End If
        Loop While 1
    End Sub
#End Region

#Region "Routine Data Info Request"

    ''' <summary>
    ''' Constructs the serial Routine frame, addresses this to the selected device and sends it to the serial port.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub routineInfoDataReq()
        Array.Clear(routineInfoDataRequestFrame, 0, routineInfoDataRequestFrame.Length)
        routineInfoDataRequestFrame = createRoutineInfoDataRequestFrame()
        routineSendMessage(routineInfoDataRequestFrame)
        routineDataResponseWaitingFlag = True
        Dim threadRoutineDataResponseWaiting As New Threading.Thread(AddressOf _threadRoutineDataResponseWaiting)
        threadRoutineDataResponseWaiting.Start()
    End Sub

    Function createRoutineInfoDataRequestFrame() As Byte()
        Dim tmpSampleInfoDataRequestFrame(12) As Byte
        tmpSampleInfoDataRequestFrame(0) = &H78
        ' Same rule as the command frame: 13 bytes give &HC = 12.
        tmpSampleInfoDataRequestFrame(1) = &HC
        tmpSampleInfoDataRequestFrame(2) = Int32.Parse(lblRoutineAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)
        tmpSampleInfoDataRequestFrame(3) = 1

        ' Avebus devices code type
        ' ATTENZIONE: per gestire i moduli della TWS con 4 canali come 2 dispositivi verificare che non ci sia un colostro con quanto messo in atto nella routine
        ' Cerca nella parte riportata qua sotto nel buildpage
        ' If frmMainMDI.details.lblTypeVal.Text = "1A" Then ..... And si ferma l'analisi del messaggio navigando verso il pannello.
        tmpSampleInfoDataRequestFrame(4) = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 ' <<4 per spostare i 4 bit del tipo dispositivo

        ' Message type de raquest
        tmpSampleInfoDataRequestFrame(5) = &H52 ' R
        ' 'R','R' asks for the stored routine data. The reply carries 'D' in byte 6.
        tmpSampleInfoDataRequestFrame(6) = &H52 ' R

        ' Message payload (command and its status)
        tmpSampleInfoDataRequestFrame(7) = 0
        tmpSampleInfoDataRequestFrame(8) = 0

        tmpSampleInfoDataRequestFrame(9) = Int32.Parse(lblRoutineUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8    ' ricavare spostando di 8 bit verso destra
        tmpSampleInfoDataRequestFrame(10) = Int32.Parse(lblRoutineUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And 255      ' And con FF

        Dim tmpbytesCRC() As Byte
        ' Assign calculated value to the buffer second last byte 
        tmpbytesCRC = SupportFunctionsClass.crcCalc(tmpSampleInfoDataRequestFrame, 0)
        ' In this 13-byte frame the CRC lands at 11 and 12, right after the UABC, so no payload is
        ' sent.
        tmpSampleInfoDataRequestFrame(tmpSampleInfoDataRequestFrame.Length - 2) = tmpbytesCRC(0)
        ' Assign calculated value to the buffer last byte 
        tmpSampleInfoDataRequestFrame(tmpSampleInfoDataRequestFrame.Length - 1) = tmpbytesCRC(1)

        createRoutineInfoDataRequestFrame = tmpSampleInfoDataRequestFrame
    End Function

    ''' <summary>
    ''' Thread function to wait routine data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub _threadRoutineDataResponseWaiting()
        Do
            ' every 100 millis check for the flag and do not wait longer, than timeoutCounter
            System.Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmRoutine: TimeOut ROUTINE DATA RESPONSE")
                routineDataResponseWaitingFlag = False
                routineProgDrawResult(routineResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Exit Sub
            Else
                If Not (routineDataResponseWaitingFlag) Then
                    timeoutCounter = 0
                    Exit Sub
                End If
            End If
        Loop While 1

    End Sub

#End Region

#Region "Message Evaluation"
    ''' <summary>
    ''' Function to route routine message to the destination
    ''' </summary>
    ''' <returns>Nothing</returns>
    ''' 
    Public Sub routineBufferReceivedCheckAndParse(StructAveMsg As frmMainMDI.StructAveMsg)
        Dim CRC(1) As Byte
        Dim CRCtemp(1) As Byte
        ' check CRC
        ' calculate CRC

        CRCtemp(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        CRCtemp(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)
        CRC = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)

        If Not (SupportFunctionsClass.byteArrayEqualCheck(CRCtemp, CRC)) Then
            ' Exit in case of CRC error
            Console.WriteLine("FrmRoutine: CRC error ")
            Exit Sub
        Else ' Evaluate incoming message only if checksum is OK

            ' Byte 6 holds the reply type in the same position as the request's second type byte.
            ' &H41 'A' answers a command and &H44 'D' answers a data request; any other value is
            ' ignored.
            Select Case StructAveMsg.dataBytes(6)
                ''' Routine Acknowledge 
                Case Is = &H41 ' A acknowledge

                    ' Check if message is good for Routine
                    If routineAckWaitingFlag Then
                        Console.WriteLine("FrmRoutine: ROUTINE ACKNOWLEDGE received ")
                        ' evaluate message sender address
                        If Not (routineCommandFrame(2) = StructAveMsg.emetA) Then
                            Console.WriteLine("FrmRoutine: Avebus Address incoerence.Message received from another addres")
                            Exit Sub
                        End If

                        ' Evaluate message sender TYPE of device code
                        If Not (StructAveMsg.dataBytes(9) = 0 And (StructAveMsg.dataBytes(10) = &H35 Or StructAveMsg.dataBytes(10) = &H36 Or StructAveMsg.dataBytes(10) = &H30 And (frmMainMDI.getNumberOfFuntionForThisDevice() = "4"))) Then

                            ' In VB, And binds tighter than Or. The exemption above therefore
                            ' covers UABC 0035, 0036, or 0030 on a device with four functions.
                            ' Only other devices have the type nibble of byte 4 compared with
                            ' emet.
                            If Not ((routineCommandFrame(4) And &HF0) >> 4 = StructAveMsg.emet) Then
                                Console.WriteLine("FrmRoutine: Avebus Address incoerence.Message received from another type")
                                Exit Sub
                            End If
                        End If

                        ' evaluate message sender device class
                        Dim uabcTmpDevice(1) As Byte
                        Dim uabcTmpSentMsg(1) As Byte
                        uabcTmpDevice(0) = StructAveMsg.dataBytes(9)
                        uabcTmpDevice(1) = StructAveMsg.dataBytes(10)
                        uabcTmpSentMsg(0) = routineCommandFrame(9)
                        uabcTmpSentMsg(1) = routineCommandFrame(10)
                        If Not (SupportFunctionsClass.byteArrayEqualCheck(uabcTmpDevice, uabcTmpSentMsg)) Then
                            Console.WriteLine("FrmRoutine: UABC error   ")
                            Exit Sub
                        End If

                        ' Payload consistency
                        Dim validatedPayload(16) As Byte
                        Dim sentPayload(16) As Byte
                        ' The echo check covers bytes 11 to 27, which are the command index plus
                        ' 16 map values, 17 bytes in all. The CRC bytes at 28 and 29 are not
                        ' compared.
                        Array.Copy(routineCommandFrame, 11, sentPayload, 0, 17)
                        Array.Copy(StructAveMsg.dataBytes, 11, validatedPayload, 0, 17)
                        If Not (SupportFunctionsClass.byteArrayEqualCheck(sentPayload, validatedPayload)) Then
                            Console.WriteLine("FrmRoutine: Payload coerence error")
                            Exit Sub
                        End If

                        ' If all is Good then stop waiting ACK and update result for search in Page
                        routineAckWaitingFlag = False
                        routineProgDrawResult(routineResult.PRG_OK)
                    Else
                        Console.WriteLine("FrmRoutine: unexpected ROUTINE ACKNOWLEDGE received ")
                    End If

                    ''' Routine data response
                Case Is = &H44 ' D DATA ROUTINE

                    ' Check if message is good for Routine
                    If routineDataResponseWaitingFlag Then
                        Console.WriteLine("FrmRoutine: ROUTINE DATA RESPONSE received ")
                        ' evaluate message sender address
                        If Not (routineInfoDataRequestFrame(2) = StructAveMsg.emetA) Then
                            Console.WriteLine("FrmRoutine: Avebus Address incoerence.Message received from another addres")
                            Exit Sub
                        End If

                        ' Evaluate message sender TYPE of device code
                        If Not (StructAveMsg.dataBytes(9) = 0 And (StructAveMsg.dataBytes(10) = &H35 Or StructAveMsg.dataBytes(10) = &H36 Or StructAveMsg.dataBytes(10) = &H30 And (frmMainMDI.getNumberOfFuntionForThisDevice() = "4"))) Then

                            If Not ((routineInfoDataRequestFrame(4) And &HF0) >> 4 = StructAveMsg.emet) Then
                                Console.WriteLine("FrmRoutine: Avebus Address incoerence.Message received from another type")
                                Exit Sub
                            End If
                        End If

                        ' evaluate message sender device class
                        Dim uabcTmpDevice(1) As Byte
                        Dim uabcTmpSentMsg(1) As Byte
                        uabcTmpDevice(0) = StructAveMsg.dataBytes(9)
                        uabcTmpDevice(1) = StructAveMsg.dataBytes(10)
                        uabcTmpSentMsg(0) = routineInfoDataRequestFrame(9)
                        uabcTmpSentMsg(1) = routineInfoDataRequestFrame(10)
                        If Not (SupportFunctionsClass.byteArrayEqualCheck(uabcTmpDevice, uabcTmpSentMsg)) Then
                            Console.WriteLine("FrmRoutine: UABC error   ")
                            Exit Sub
                        End If

                        ' Evaluate Routine command value consistency
                        If StructAveMsg.dataBytes(11) > 16 And Not (StructAveMsg.dataBytes(9) = 0 And (StructAveMsg.dataBytes(10) = &H30 And (frmMainMDI.getNumberOfFuntionForThisDevice() = "4"))) Then        ' modifica da controllare con 4 tapparelle TWS

                            ' A TWS 0030 device with four functions is exempt because its byte 11
                            ' may hold two packed nibbles. Up 3 and down 5 give &H35 = 53, which
                            ' is above 16.
                            Console.WriteLine("FrmRoutine: Bad tx rout idx value")
                            Exit Sub
                        End If

                        ' Evaluate Routine map parameter values
                        If Not (StructAveMsg.dataBytes(9) = 0 And StructAveMsg.dataBytes(10) = &H30 And (frmMainMDI.getNumberOfFuntionForThisDevice() = "4")) Then        ' modifica da controllare con 4 tapparelle TWS

                            ' Map values are checked only in the standard layout. The check treats
                            ' the valid values as 0 through the item count of each combo minus
                            ' one.
                            For iRoutineMapIdx As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
                                If System.Math.Abs(CDec(StructAveMsg.dataBytes(12 + iRoutineMapIdx))) > (myRoutineMapComboboxCollection(iRoutineMapIdx).Items.Count - 1) Then
                                    Console.WriteLine("FrmRoutine: Bad rout map value")
                                    Exit Sub
                                End If
                            Next
                        End If

                        ' If all is Good then stop waiting and update result for search in Page
                        routineDataResponseWaitingFlag = False
                        ' The page is filled before the result is drawn, because drawing the
                        ' result enables the controls again.
                        routineFillPage(StructAveMsg)
                        routineProgDrawResult(routineResult.REQ_OK)
                    Else
                        Console.WriteLine("FrmRoutine: unexpected ROUTINE DATA RESPONSE  received ")
                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Function to fill the control elements in routine form
    ''' </summary>
    ''' <returns>Nothing</returns>
    ''' 
    Private Sub routineFillPage(StructAveMsg As frmMainMDI.StructAveMsg)


        ' fill command number combo BYTE LEVEL MODE
        ' if TWS and channel 2 add 1 at command because in radio is the same as channel 1 22/10/2019

        If StructAveMsg.dataBytes(9) = 0 And StructAveMsg.dataBytes(10) = &H30 And (frmMainMDI.getNumberOfFuntionForThisDevice() = "4") And frmMainMDI.modules.cmbFunzioneCh1.SelectedValue > 2 Then       ' for TWS 4 button dispositive

            If frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 3 Then
                Dim tmpF3Up, tmpF3Down As Integer

                ' This unpacks the byte built in createRoutineCommandFrame, so &H35 gives up 3 and
                ' down 5.
                tmpF3Up = (StructAveMsg.dataBytes(11) And &HF0) >> 4
                tmpF3Down = StructAveMsg.dataBytes(11) And &HF

                cmbRoutineMapElementUpF3.SelectedValue = tmpF3Up
                cmbRoutineMapElementDownF3.SelectedValue = tmpF3Down

            ElseIf frmMainMDI.modules.cmbFunzioneCh1.SelectedValue = 4 Then
                cmbRoutineMapAddrUpF4.SelectedValue = StructAveMsg.dataBytes(12)
                cmbRoutineMapActionUpF4.SelectedValue = StructAveMsg.dataBytes(13)
                cmbRoutineMapAddrDownF4.SelectedValue = StructAveMsg.dataBytes(14)
                cmbRoutineMapActionDownF4.SelectedValue = StructAveMsg.dataBytes(15)

            End If
        Else
            ' standard condition
            cmbRoutineCommandIdx.SelectedValue = StructAveMsg.dataBytes(11)
            For iRoutineMapIdx As Integer = 0 To myRoutineMapComboboxCollection.Count - 1
                myRoutineMapComboboxCollection(iRoutineMapIdx).SelectedValue = System.Math.Abs(CDec(StructAveMsg.dataBytes(12 + iRoutineMapIdx)))
            Next
        End If
    End Sub
#End Region

    Enum routineResult As Byte
        PRG_OK = 0
        PRG_TIMEOUT = 1
        WAIT = 2
        REQ_OK = 3
        REQ_TIMEOUT = 4
    End Enum
    ''' <summary>
    ''' Function to draw routine command result on screen
    ''' </summary>
    ''' <returns>Nothing</returns>
    ''' 
    Private Sub routineProgDrawResult(result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf routineProgDrawResult), result)
            Exit Sub
        End If
        Select Case result
            Case routineResult.PRG_OK
                lblRoutineProgResult.ForeColor = Color.LimeGreen
                lblRoutineProgResult.Text = "< PRG OK >"
                lblRoutineProgResult.Visible = True
                ' A successful program hides the page and clears the device labels.
                ' fillRoutinePageDeviceInfo must run again before another frame is built.
                closeRoutinePage()

            Case routineResult.PRG_TIMEOUT
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRoutineProgResult, "< PRG TIMEOUT >", Color.Red, True)

            Case routineResult.WAIT
            Case routineResult.REQ_OK
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRoutineProgResult, "", Color.White, True)

            Case routineResult.REQ_TIMEOUT
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRoutineProgResult, "< REQ TIMEOUT >", Color.Red, True)

        End Select

        ' Every result, WAIT included, ends with the controls enabled.
        enablePageElements()
    End Sub

    ''' <summary>
    ''' Send routine message to the destination
    ''' </summary>
    ''' <returns>Nothing</returns>
    ''' 
    Private Sub routineSendMessage(buffer As Byte())
        disablePageElements()
        Dim temp(buffer.Length - 1) As Byte
        For i As Integer = 0 To buffer.Length - 1
            ' Every byte goes out bitwise inverted, so &H78 is sent as &H87. The inversion is done
            ' on a copy. The stored frames keep their plain bytes, and the reply checks compare
            ' against those uninverted values.
            temp(i) = Not (buffer(i))
        Next
        frmMainMDI.BRALANOR232_Write(temp, 0, temp.Length, False, True)
    End Sub
End Class
