''' <summary>
''' Window that runs four device operations chosen in lvwFunctionType: device search, remote
''' programming, UID change and device reset. The two SelectedIndexChanged handlers decide which
''' numeric boxes, labels and family lists are shown for the chosen function and search mode.
''' btnPlay_Click reads those inputs, hides the Close, Play and Clear buttons, shows the wait text,
''' and hands the request to UIDSearcher, uidModFunct or uidGoprogramFunct with this form as the
''' target for replies. Replies come back through printInfoMessage, returnUidModifyResult and
''' returnUidGoProgramStatus, which append rows to lstAdvMsg; the last two switch to the window
''' thread and bring the buttons back. lstMsgIndex is the shared row counter: each writer raises it
''' before writing, and every clear of the log sets it back to -1.
''' </summary>
Public Class frmAdvancedFunctions

    ''' <summary>
    ''' Kept for the form's lifetime: uidModFunct runs both the UID change and the device reset, and
    ''' uidGoprogramFunct runs remote programming from both Play and a double-click on the log.
    ''' </summary>
    Public uidModFunct As New UidModify
    Public uidGoprogramFunct As New UidGoProgram

    Dim devicesSearchFrameframeDim As Integer
    ''' <summary>
    ''' Row index of the newest line in lstAdvMsg. -1 means the list is empty, so the first message
    ''' lands in row 0 after the increment.
    ''' </summary>
    Dim lstMsgIndex As Integer
    Dim newInfoFrameReceived As Boolean
    ''' <summary>
    ''' These hold the UID and one-based sub index of the last remote programming started from
    ''' btnPlay or a double-click on a log row, for returnUidGoProgramStatus.
    ''' </summary>
    Dim uidUsedInGoProgramMem As Integer
    Dim subIdxUsedInGoProgramMem As String = ""

    ''' <summary>
    ''' Result code last passed to returnUidModifyResult, kept after the window thread has shown it.
    ''' Codes 0 to 4 are the ones listed in that method.
    ''' </summary>
    Public uidModifyResult As Integer

    Public MessageWaitingFlag As Boolean

    Private searchCommandElement As New searchCommandsStruct


    ''' <summary>
    ''' Values follow the order in which the Load handler adds the four function texts to
    ''' lvwFunctionType, and SelectedIndex is compared straight against them. Adding or reordering
    ''' items therefore means reordering this enum too.
    ''' </summary>
    Private Enum devicesFunctionsTypes As Byte
        RICERCA_DISPOSITIVI
        PROGRAMAMZIONE_REMOTA
        MODIFICA_UID
        RESET_DISPOSITIVO
    End Enum

    ''' <summary>
    ''' Same pairing for lvwModalityTyp: its four items, in the order added, are the search modes
    ''' compared against these values.
    ''' </summary>
    Private Enum devicesSearchTypes As Byte
        GLOB
        UID
        FAMILY
        UID_AND_FAMILY
    End Enum

    Private Structure searchCommandsStruct
        Dim command As String
        Dim CommandValue As Integer
    End Structure

    ''' <summary>
    ''' Texts come from frmMainMDI.sLingua. Its first index is iLanguage - 1 and its second is a
    ''' text number, so the window follows the chosen language.
    ''' </summary>
    Private Sub frmAdvancedFunctions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        lblBlinkCommandStatus.Visible = False
        GroupBox1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 516)
        ' POPOLO LA COMBO FUNCTION TYPE
        lvwFunctionType.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 517))
        lvwFunctionType.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 518))
        lvwFunctionType.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 519))
        lvwFunctionType.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 520))

        'POPOLO LA COMBO MODALITA
        lvwModalityTyp.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 506))
        lvwModalityTyp.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 507))
        lvwModalityTyp.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 508))
        lvwModalityTyp.Items.Add(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 509))

        ' POPOLO LA COMBO SEARCH COMMAND
        lvwDeviceSearchCommand.DisplayMember = "Key"
        ' Each item carries the command code sent to the devices. List order differs from code
        ' order (Info Request is 1, Blink OFF is 0), so btnPlay_Click reads the item's Value
        ' rather than its position.
        lvwDeviceSearchCommand.Items.Add(New KeyValuePair(Of String, Integer)("Info Request", 1))
        lvwDeviceSearchCommand.Items.Add(New KeyValuePair(Of String, Integer)("Blink OFF", 0))
        lvwDeviceSearchCommand.Items.Add(New KeyValuePair(Of String, Integer)("Blink ON", 2))
        lvwDeviceSearchCommand.Items.Add(New KeyValuePair(Of String, Integer)("Info request + blink ON", 3))

        ' POPOLO LA COMBO FAMILY TYPES
        lvwFamilyTypes1.DisplayMember = "Key"
        ' The family lists hold codes 0 to 8 and 10 to 15, with no item for 9, and code 11 takes
        ' text 540 while its neighbours use 531 to 535. The family code is therefore the item's
        ' Value, not its position. The second list repeats the first and serves the UID-and-family
        ' mode.
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 522), 0))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 523), 1))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 524), 2))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 525), 3))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 526), 4))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 527), 5))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 528), 6))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 529), 7))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 530), 8))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 531), 10))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 540), 11))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 532), 12))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 533), 13))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 534), 14))
        lvwFamilyTypes1.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 535), 15))

        lvwFamilyTypes2.DisplayMember = "Key"
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 522), 0))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 523), 1))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 524), 2))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 525), 3))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 526), 4))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 527), 5))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 528), 6))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 529), 7))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 530), 8))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 531), 10))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 540), 11))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 532), 12))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 533), 13))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 534), 14))
        lvwFamilyTypes2.Items.Add(New KeyValuePair(Of String, Integer)(frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 535), 15))


        ' Setting SelectedIndex from its initial -1 raises the SelectedIndexChanged handlers, so
        ' the search layout is built before the window shows.
        lvwFunctionType.SelectedIndex = 0
        lvwDeviceSearchCommand.SelectedIndex = 0
        lvwModalityTyp.SelectedIndex = 0
        lvwFamilyTypes1.SelectedIndex = 0
        lvwFamilyTypes2.SelectedIndex = 0
        lstMsgIndex = -1

        tbxAdvancedFunctWait.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 562) ' "ATTENDERE"
        tbxAdvancedFunctWait.Visible = False

    End Sub

    ''' <summary>
    ''' Closing also clears the search flag on frmMainMDI and empties the log, resetting the row
    ''' counter together with the rows.
    ''' </summary>
    Private Sub frmAdvancedFunctions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMainMDI.searchActiveFromAdvancedFunctions = False
        lblBlinkCommandStatus.Visible = False
        lstAdvMsg.Items.Clear()
        lstMsgIndex = -1
    End Sub

    ''' <summary>
    ''' Close raises FormClosing first. The two lines after it clear the search flag again and drop
    ''' the globalForm reference to this window.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseAdv.Click
        Me.Close()
        frmMainMDI.searchActiveFromAdvancedFunctions = False
        globalForm.advancedFunctions = Nothing
    End Sub

    ''' <summary>
    ''' lstMsgIndex goes back to -1 together with the rows, so the next message lands in row 0.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAdv.Click
        lblBlinkCommandStatus.Text = ""
        lstAdvMsg.Items.Clear()
        lstMsgIndex = -1
    End Sub

    ''' <summary>
    ''' Runs the chosen function. The Close, Play and Clear buttons stay hidden until
    ''' returnUidModifyResult or returnUidGoProgramStatus shows them again, which holds UID change,
    ''' reset and remote programming to one request at a time.
    ''' </summary>
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayAdv.Click

        btnCloseAdv.Visible = False
        btnPlayAdv.Visible = False
        btnClearAdv.Visible = False
        tbxAdvancedFunctWait.Visible = True

        globalForm.details.cmbTriAddTrifase.Visible = False
        globalForm.details.lblFwVal.Visible = False

        lblBlinkCommandStatus.Text = ""

        ' All three list values are read up front, whatever the function. Each cast needs a
        ' selected item, because Items(-1) would throw; the Load handler sets every list to index
        ' 0.
        Dim globSearchCommand As KeyValuePair(Of String, Integer)

        globSearchCommand = CType(lvwDeviceSearchCommand.Items(lvwDeviceSearchCommand.SelectedIndex),  _
          System.Collections.Generic.KeyValuePair(Of String, Integer))
        Dim globSearchCommandValue As Integer = globSearchCommand.Value

        Dim globSearchFamily1 As KeyValuePair(Of String, Integer)
        globSearchFamily1 = CType( _
             lvwFamilyTypes1.Items(lvwFamilyTypes1.SelectedIndex), _
             System.Collections.Generic.KeyValuePair(Of String, Integer))
        Dim globSearchFamilyValue1 As Integer = globSearchFamily1.Value

        Dim globSearchFamily2 As KeyValuePair(Of String, Integer)
        globSearchFamily2 = CType( _
             lvwFamilyTypes2.Items(lvwFamilyTypes2.SelectedIndex), _
             System.Collections.Generic.KeyValuePair(Of String, Integer))
        Dim globSearchFamilyValue2 As Integer = globSearchFamily2.Value


        With lvwFunctionType
            Select Case .SelectedIndex
                ' Status label for search. Codes 1 and 3 start a fresh log; codes 2 and 3 show
                ' text 538 in yellow; code 0 shows text 539 in turquoise. Code 1 leaves the label
                ' as it is, with the empty text set above. The label is hidden and then shown
                ' again around each change.
                Case devicesFunctionsTypes.RICERCA_DISPOSITIVI

                    ' RESET COMMAND STATUS field
                    If (globSearchCommandValue <> 0 And globSearchCommandValue <> 2) Then
                        lblBlinkCommandStatus.Visible = False
                        lstAdvMsg.Items.Clear()
                        lstMsgIndex = -1
                    End If

                    ' DISPLAY COMMAND STATUS field
                    If (globSearchCommandValue = 2 Or globSearchCommandValue = 3) Then
                        lblBlinkCommandStatus.Visible = False
                        lblBlinkCommandStatus.ForeColor = Color.Yellow
                        lblBlinkCommandStatus.Visible = True
                        lblBlinkCommandStatus.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 538)
                    End If

                    If globSearchCommandValue = 0 Then
                        lblBlinkCommandStatus.Visible = False
                        lblBlinkCommandStatus.ForeColor = Color.DarkTurquoise
                        lblBlinkCommandStatus.Visible = True
                        lblBlinkCommandStatus.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 539)
                    End If

            End Select
        End With


        With lvwFunctionType
            Select Case .SelectedIndex
                Case devicesFunctionsTypes.RICERCA_DISPOSITIVI
                    Select Case lvwModalityTyp.SelectedIndex
                        ' The search modes differ only in the family and UID arguments. Where a
                        ' mode does not use one, that slot gets &HF for family or &HFFFF for UID;
                        ' otherwise it gets the family list Value or numCmd3. For example, FAMILY
                        ' mode with the item for code 5 passes 5 and &HFFFF.
                        Case devicesSearchTypes.GLOB
                            ' TYPE 0 ==> ricerca GLOB
                            UIDSearcher.callUidSearch(lvwModalityTyp.SelectedIndex, globSearchCommandValue, 255, 1, &HF, 0, &HFFFF, Me, Nothing)
                        Case devicesSearchTypes.UID
                            'TYPE 1 = prefisso + indirizzo UID
                            UIDSearcher.callUidSearch(lvwModalityTyp.SelectedIndex, globSearchCommandValue, 255, 1, &HF, 0, numCmd3.Value, Me, Nothing)
                        Case devicesSearchTypes.FAMILY
                            'TYPE 2 = prefisso + dato famiglia
                            UIDSearcher.callUidSearch(lvwModalityTyp.SelectedIndex, globSearchCommandValue, 255, 1, globSearchFamilyValue1, 0, &HFFFF, Me, Nothing)
                        Case devicesSearchTypes.UID_AND_FAMILY
                            'TYPE 3 = prefisso + indirizzo UID + dato famiglia
                            UIDSearcher.callUidSearch(lvwModalityTyp.SelectedIndex, globSearchCommandValue, 255, 1, globSearchFamilyValue2, 0, numCmd3.Value, Me, Nothing)
                    End Select

                ' numCmd2 holds the old UID and numCmd1 the new one, matching the label texts set
                ' for this function, and numCmd3 holds UABC. The two False flags set this call
                ' apart from the reset call below.
                Case devicesFunctionsTypes.MODIFICA_UID
                    ' RESET REAL TIME MEMORY, INFO IN DEVICE DETAILS DISPLAY AREA AND STATUS COMMAND FIELDS
                    lstAdvMsg.Items.Clear()
                    lstMsgIndex = -1
                    uidModFunct.callUidModifyThread(numCmd2.Value, numCmd1.Value, numCmd3.Value, False, False, Me)

                ' The sub index box runs from 1 to 9 and is sent zero-based, so a shown 3 goes out
                ' as 2. The stored sub index keeps the one-based value.
                Case devicesFunctionsTypes.PROGRAMAMZIONE_REMOTA

                    lstAdvMsg.Items.Clear()
                    lstMsgIndex = -1
                    uidGoprogramFunct.callGoProgram(numCmd1.Value, Me, Nothing, Nothing, numCmd2.Value - 1)
                    uidUsedInGoProgramMem = numCmd1.Value
                    subIdxUsedInGoProgramMem = numCmd2.Value

                ' Reset reuses the UID change call: the same UID goes in both UID slots, numCmd2
                ' is UABC, True is the reset flag, and the chkResetUid state is the last flag.
                Case devicesFunctionsTypes.RESET_DISPOSITIVO
                    lstAdvMsg.Items.Clear()
                    lstMsgIndex = -1
                    uidModFunct.callUidModifyThread(numCmd1.Value, numCmd1.Value, numCmd2.Value, True, chkResetUid.Checked, Me)
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Lays out the inputs for each function and gives each box its range; UIDs run 0 to 65534.
    ''' Maximum and Minimum are set before Value because a NumericUpDown throws when Value falls
    ''' outside its current range.
    ''' </summary>
    Private Sub lvwDevicesFunctType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwFunctionType.SelectedIndexChanged

        With lvwFunctionType
            Select Case .SelectedIndex
                ' For search, every numeric box is hidden. lvwModalityTyp_SelectedIndexChanged
                ' then shows the ones the mode needs; setting lvwModalityTyp.SelectedIndex below
                ' raises it when the index actually changes.
                Case devicesFunctionsTypes.RICERCA_DISPOSITIVI
                    lvwDeviceSearchCommand.SelectedIndex = 0
                    lblPar1.Visible = True
                    lblPar2.Visible = True
                    lblPar1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 521)
                    lblPar2.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 536)
                    lblPar3.Visible = False
                    lvwModalityTyp.Visible = True
                    lblPar4.Visible = False
                    lvwDeviceSearchCommand.Visible = True
                    numCmd4.Visible = True
                    lvwModalityTyp.Visible = True
                    numCmd4.Visible = False
                    numCmd1.Visible = False
                    numCmd2.Visible = False
                    numCmd3.Visible = False
                    numCmd4.Visible = False
                    numCmd1.Minimum = 0
                    numCmd2.Minimum = 0
                    numCmd3.Minimum = 0
                    numCmd4.Minimum = 0
                    numCmd1.Value = 2
                    numCmd2.Value = 2
                    numCmd3.Value = 2
                    numCmd4.Value = 2
                    chkResetUid.Visible = False
                    lvwModalityTyp.SelectedIndex = 0
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False

                Case devicesFunctionsTypes.MODIFICA_UID
                    lblPar1.Visible = False
                    lblPar1.Visible = True
                    lblPar1.Text = "NEW UID:"
                    lblPar2.Visible = True
                    lblPar2.Text = "OLD UID:"
                    lblPar3.Visible = True
                    lblPar3.Text = "UABC:"
                    lvwDeviceSearchCommand.Visible = False
                    lblPar4.Visible = False
                    numCmd4.Visible = False
                    lvwModalityTyp.Visible = False
                    numCmd1.Maximum = 65534
                    numCmd1.Minimum = 0
                    numCmd1.Value = 0
                    numCmd1.Visible = True
                    numCmd2.Maximum = 65534
                    numCmd2.Minimum = 0
                    numCmd2.Value = 0
                    numCmd2.Visible = True
                    numCmd3.Maximum = 65534
                    numCmd3.Minimum = 0
                    numCmd3.Value = 0
                    numCmd3.Visible = True
                    chkResetUid.Visible = False
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False

                Case devicesFunctionsTypes.PROGRAMAMZIONE_REMOTA
                    lblPar1.Visible = True
                    lblPar1.Text = "UID:"
                    lblPar2.Text = "SUB IDX:"
                    lblPar2.Visible = True
                    lblPar3.Visible = False
                    lvwDeviceSearchCommand.Visible = False
                    lblPar4.Visible = False
                    numCmd1.Maximum = 65534
                    numCmd1.Minimum = 0
                    numCmd1.Value = 0
                    numCmd1.Visible = True
                    lvwModalityTyp.Visible = False
                    ' The sub index is one-based here (1 to 9); 1 is subtracted before it is sent.
                    numCmd2.Maximum = 9
                    numCmd2.Minimum = 1
                    numCmd2.Value = 1
                    numCmd2.Visible = True
                    numCmd3.Visible = False
                    chkResetUid.Visible = False
                    numCmd3.Visible = False
                    numCmd4.Visible = False
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False

                Case devicesFunctionsTypes.RESET_DISPOSITIVO
                    lblPar1.Visible = True
                    lblPar1.Text = "UID:"
                    lblPar2.Visible = True
                    lblPar2.Text = "UABC:"
                    lblPar3.Visible = False
                    lblPar4.Visible = False
                    numCmd1.Maximum = 65534
                    numCmd1.Minimum = 0
                    numCmd1.Value = 0
                    numCmd1.Visible = True
                    numCmd2.Maximum = 65534
                    numCmd2.Minimum = 0
                    numCmd2.Value = 0
                    numCmd2.Visible = True
                    numCmd3.Visible = False
                    numCmd4.Visible = False
                    ' Only the reset shows chkResetUid; the other three functions hide it.
                    chkResetUid.Visible = True
                    lvwDeviceSearchCommand.Visible = False
                    numCmd4.Visible = False
                    lvwModalityTyp.Visible = False
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Each mode shows only the inputs btnPlay_Click reads for it: none for GLOB, numCmd3 for UID,
    ''' lvwFamilyTypes1 for FAMILY, and numCmd3 plus lvwFamilyTypes2 for UID_AND_FAMILY.
    ''' </summary>
    Private Sub lvwModalityTyp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwModalityTyp.SelectedIndexChanged
        numCmd1.ResetText()
        numCmd2.ResetText()
        numCmd3.ResetText()
        numCmd4.ResetText()
        With lvwModalityTyp
            Select Case .SelectedIndex
                Case devicesSearchTypes.GLOB

                    ' TYPE 0 ==>  ricerca GLOB
                    numSearchFamily.Visible = False
                    lblPar1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 521)
                    lblPar1.Visible = True
                    lblPar2.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 536)
                    lblPar2.Visible = True
                    lblPar3.Visible = False
                    lblPar4.Visible = False
                    numCmd1.Visible = False
                    numCmd2.Visible = False
                    numCmd3.Visible = False
                    numCmd4.Visible = False
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False
                ' The UID range matches the other functions, 0 to 65534. &HFFFF (65535) stays out
                ' of reach and is the value btnPlay_Click sends when a mode has no UID.
                Case devicesSearchTypes.UID
                    'TYPE 1 = prefisso + indirizzo UID
                    lblPar1.Visible = True
                    lblPar1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 521)
                    lblPar2.Visible = True
                    lblPar2.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 536)
                    lblPar3.Visible = True
                    lblPar3.Text = "UID:"
                    lblPar4.Visible = False
                    numCmd1.Visible = False
                    numCmd2.Visible = False
                    numCmd3.Visible = True
                    numCmd3.Maximum = 65534
                    numCmd3.Minimum = 0
                    numCmd3.Value = 0
                    numCmd4.Visible = False
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = False

                ' numCmd3 gets the family range 0 to 15 but stays hidden; the family code comes
                ' from lvwFamilyTypes1 instead.
                Case devicesSearchTypes.FAMILY
                    'TYPE 2 = prefisso + dato famiglia

                    lblPar1.Visible = True
                    lblPar1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 521)
                    lblPar2.Visible = True
                    lblPar2.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 536)
                    lblPar3.Visible = True
                    lblPar3.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 537)
                    numCmd1.Visible = False
                    numCmd2.Visible = False
                    numCmd3.Visible = False
                    numCmd3.Maximum = 15
                    numCmd3.Minimum = 0
                    numCmd3.Value = 0
                    lblPar4.Visible = False
                    numCmd4.Visible = False
                    lvwFamilyTypes1.Visible = True
                    lvwFamilyTypes2.Visible = False

                ' numCmd4 gets the family range but stays hidden; the family comes from
                ' lvwFamilyTypes2 and the UID from numCmd3.
                Case devicesSearchTypes.UID_AND_FAMILY
                    'TYPE 3 = prefisso + indirizzo UID + dato famiglia

                    lblPar1.Visible = True
                    lblPar1.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 521)
                    lblPar2.Visible = True
                    lblPar2.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 536)
                    lblPar3.Visible = True
                    lblPar3.Text = "UID:"
                    lblPar4.Visible = True
                    lblPar4.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 537)
                    numCmd1.Visible = False
                    numCmd2.Visible = False
                    numCmd3.Maximum = 65534
                    numCmd3.Minimum = 0
                    numCmd3.Value = 0
                    numCmd3.Visible = True
                    numCmd4.Visible = False
                    numCmd4.Maximum = 15
                    numCmd4.Minimum = 0
                    lvwFamilyTypes1.Visible = False
                    lvwFamilyTypes2.Visible = True


            End Select
        End With
    End Sub

    ''' <summary>
    ''' Writes one row in the given colour through SupportFunctionsClass.IndirectRefreshListView, at
    ''' the row after the last one written.
    ''' </summary>
    Public Sub printInfoMessage(ByVal infoMessageString As String, ByVal color As Color)

        lstMsgIndex += 1
        SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, infoMessageString, color)
    End Sub

    ''' <summary>
    ''' Shows the outcome of a UID change or a reset and brings back the buttons hidden by
    ''' btnPlay_Click.
    ''' </summary>
    Public Sub returnUidModifyResult(ByVal result As Integer)
        ' The UID change thread hands its result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues this same method on the window thread and returns at once, so the
            ' worker does not wait. The queued run finds InvokeRequired False and does the work.
            BeginInvoke(New Action(Of Integer)(AddressOf returnUidModifyResult), result)
            Exit Sub
        End If

        '  UID_MODIFY_SUCCESS = 0

        '      UID_MODIFY_EXECUTION = 1
        ' UID_MODIFY_WRONG_SN = 2 
        ' UID_MODIFY_TIMEOUT = 3
        ' UID_MODIFY_UID_REJECTED = 4


        uidModifyResult = result

        ' Codes 0 to 3 use texts 510, 511, 512 and 514 in beige, lime, red and lime; code 4 writes
        ' a fixed RESET FAILED line in red. Any other code adds no row. For example, result 2 adds
        ' the current time, a space and text 512, in red.
        If result = 0 Then          'UID_MODIFY_SUCCESS = 0
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 510), Color.Beige)


        ElseIf result = 1 Then
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 511), Color.Lime)


        ElseIf result = 2 Then
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 512), Color.Red)

        ElseIf result = 3 Then
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 514), Color.Lime)

        ElseIf result = 4 Then
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " RESET FAILED", Color.Red)

        End If

        ' Runs for every result code, ending the wait state begun in btnPlay_Click.
        tbxAdvancedFunctWait.Visible = False
        btnCloseAdv.Visible = True
        btnPlayAdv.Visible = True
        btnClearAdv.Visible = True
    End Sub


    ''' <summary>
    ''' Shows the outcome of remote programming. On code 1 it also fills the device details window
    ''' from uidUsedInGoProgramMem and subIdxUsedInGoProgramMem.
    ''' </summary>
    Public Sub returnUidGoProgramStatus(ByVal result As Integer)
        ' The go-program thread hands its result to the window's thread.
        If InvokeRequired Then
            ' Same switch to the window thread as in returnUidModifyResult.
            BeginInvoke(New Action(Of Integer)(AddressOf returnUidGoProgramStatus), result)
            Exit Sub
        End If

        ' UID_MODIFY_SUCCESS = 0
        'UID_MODIFY_EXECUTION = 1

        If result = 0 Then          'UID_MODIFY_SUCCESS = 0
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 510), Color.Beige)

        ElseIf result = 1 Then
            lstMsgIndex += 1
            SupportFunctionsClass.IndirectRefreshListView(lstAdvMsg, lstMsgIndex, Trim(Now.ToString) + " " + globalForm.sLingua(globalForm.iLanguage - 1, 513), Color.Lime)
            globalForm.actualDeviceUid = Hex(uidUsedInGoProgramMem.ToString)
            globalForm.details.txbUid.Enabled = True
            ' The details box shows the UID padded to four hex digits, so UID 26 appears as 001A.
            SupportFunctionsClass.IndirectRefreshTxBox(globalForm.details.txbUid, uidUsedInGoProgramMem.ToString("X4"), Color.Gold, True, True)
            SupportFunctionsClass.IndirectRefreshLabel(globalForm.details.lblUid, globalForm.sLingua(globalForm.iLanguage - 1, 542), Color.White, True)

            ' The sub index appears only when the UABC label on the details window reads 0028 or
            ' 0029; otherwise both sub index labels are hidden. It shows the one-based value as
            ' entered, not the zero-based one that was sent.
            If globalForm.details.lblUABC.Text = "0028" Or globalForm.details.lblUABC.Text = "0029" Then
                SupportFunctionsClass.IndirectRefreshLabel(globalForm.details.lblSubIdxValueFromField, subIdxUsedInGoProgramMem, Color.GreenYellow, True)
                globalForm.details.lblSubIdx.Visible = True
                globalForm.details.lblSubIdxValueFromField.Visible = True
            Else
                globalForm.details.lblSubIdx.Visible = False
                globalForm.details.lblSubIdxValueFromField.Visible = False
            End If

        End If

        ' As in returnUidModifyResult, the buttons come back for any code, including codes that
        ' add no row.
        tbxAdvancedFunctWait.Visible = False
        btnCloseAdv.Visible = True
        btnPlayAdv.Visible = True
        btnClearAdv.Visible = True
    End Sub

    Private Sub lstAdvMsg_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstAdvMsg.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Starts remote programming for a device picked from the log. The row is split on |; field 2
    ''' holds the UID and field 5 the one-based sub index, both in hex. For example, field 2 = 001A
    ''' and field 5 = 3 sends UID 26 with sub index 2.
    ''' </summary>
    Private Sub lstAdvMsg_DoubleClick(sender As Object, e As EventArgs) Handles lstAdvMsg.DoubleClick
        Dim deviceToGoToProgramUid As UInteger
        Dim deviceToGoToProgramSubIdx As UInteger

        Dim tempString As String
        Dim singleInfoLineParseResult() As String

        ' Acts only when exactly one row is selected.
        If lstAdvMsg.SelectedItems.Count = 1 Then

            tempString = lstAdvMsg.SelectedItems.Item(0).Text

            singleInfoLineParseResult = tempString.Split(New Char() {"|"c})

            ' This default remains when the sub index field cannot be read: sub index 1, which is
            ' sent as 0.
            deviceToGoToProgramUid = 0
            deviceToGoToProgramSubIdx = 1
            Dim uidParsed As Boolean = False

            ' A row with fewer than six fields, text that is not hex, or a value above FFFF ends
            ' in the Catch. The call below goes out only when the UID was parsed.
            Try

                ' TOKEN UID
                deviceToGoToProgramUid = Convert.ToUInt16(singleInfoLineParseResult(2).Trim, 16)
                uidParsed = True

                ' TOKEN SUB IDX
                deviceToGoToProgramSubIdx = Convert.ToUInt16(singleInfoLineParseResult(5).Trim, 16)

            Catch ex As Exception
                deviceToGoToProgramSubIdx = 1
                If Not uidParsed Then Exit Sub
            End Try

            ' Stored before the call so returnUidGoProgramStatus can show them on success. The
            ' UInteger sub index is kept as its decimal text.
            uidUsedInGoProgramMem = deviceToGoToProgramUid
            subIdxUsedInGoProgramMem = deviceToGoToProgramSubIdx
            ' The sub index goes out zero-based, as in btnPlay_Click.
            uidGoprogramFunct.callGoProgram(deviceToGoToProgramUid, Me, Nothing, Nothing, deviceToGoToProgramSubIdx - 1)

        End If
    End Sub


End Class
