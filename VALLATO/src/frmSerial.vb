' Manages the device connection panel: two serial port lists filled from WMI queries, a TCP link
' to a network address and a WebSocket link to an IOT server. frmMainMDI.connectType records the
' active link (1 serial, 2 TCP, 3 WebSocket, 0 none), and while one link is up its handler
' disables the checkboxes of the other two. Ticking a checkbox validates the input, opens that
' link and locks its fields; unticking closes it and unlocks them. tmrRestoreCommunication
' repaints the link LEDs from the socket states and can clear serial collisions, while tmrLED
' counts the TX/RX/LINK counters down to turn those LEDs off. The second serial list hands its
' port to frmMainMDI.scralbManager, whose callbacks registered at load reach the controls only
' through BeginInvoke onto the window thread.
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Imports System.String
Imports System.Threading

Public Class frmSerial
    ''' <summary>
    ''' Copied from chkUSBonly in chkSeriale_CheckedChanged, so chkUSBonly_CheckedChanged can put
    ''' the box back to this value while the serial port is open.
    ''' </summary>
    Private bUsbOnly As Boolean = True
    ''' <summary>
    ''' Set by reloadSerialCombo and by searchSerialPorts while it restores the open port's entry.
    ''' While true, a selection change refreshes the label and neither opens nor closes a port.
    ''' </summary>
    Private bOnlyUpdateText As Boolean
    ''' <summary>
    ''' Last accepted text of the parity, speed and stop settings; a setter given unknown text
    ''' leaves these unchanged.
    ''' </summary>
    Private serParity As String
    Private serSpeed As String
    Private serStop As String
    ''' <summary>
    ''' Converted forms of the same settings, passed to BRALANOR232_OpenPort only when the debug
    ''' group is visible.
    ''' </summary>
    Private oStop As StopBits
    Private oParity As Parity
    Private oSpeed As Integer
    ''' <summary>
    ''' Starts at 7001, which Load shows in txtIPport; each TCP or WebSocket attempt that passes
    ''' validation overwrites it with the port typed.
    ''' </summary>
    Public port As Integer = 7001
    ''' <summary>
    ''' Replaced by a new TcpClient on every TCP connect attempt; tmrRestoreCommunication reads its
    ''' Connected state while connectType is 2.
    ''' </summary>
    Public client As System.Net.Sockets.TcpClient = Nothing
    ''' <summary>
    ''' Countdowns in tmrLED ticks: a nonzero value keeps its LED lit, and reaching zero turns it
    ''' off. They are public, so code outside this form can set them too.
    ''' </summary>
    Public ledTX As Integer = 0
    Public ledRX As Integer = 0
    Public ledLINK As Integer = 0

    ''' <summary>
    ''' Set when a TCP attempt fails and cleared at the start of the next one; while true, the timer
    ''' leaves the failure LED and label on screen.
    ''' </summary>
    Public bConnectionError As Boolean = False

    Public wsConnectionStatus As Boolean
    ''' <summary>
    ''' Text received on the WebSocket accumulates here until getWsRXBuffer drains it.
    ''' </summary>
    Dim wsRXStringBuffer As String
    ''' <summary>
    ''' Polling flag: raised by onWSMessage and lowered by getWsRXBuffer.
    ''' </summary>
    Public wsNewData As Boolean = False
    ''' <summary>
    ''' Recreated on every change of chkReteIOT; onWSMessage decodes with it.
    ''' </summary>
    Dim asciiEncoder As System.Text.ASCIIEncoding
    ''' <summary>
    ''' Nothing until the first IOT attempt; the timer and webSocketSendData read its ReadyState.
    ''' </summary>
    Dim ws As WebSocketSharp.WebSocket

    ''' <summary>
    ''' Load order matters: the default settings go through the property setters, which also select
    ''' the matching radio button and combo entries. The port search runs after the USB-only box is
    ''' set, so the first list follows that box. The nine scralb delegates passed at the end are
    ''' field initializers, so they already exist when Load runs.
    ''' </summary>
    Private Sub frmSerial_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        loadTooltips()
        chkUSBonly.Checked = True
        chkAutoRecover.Checked = False
        ' Ticking rbO here fires rbParity_CheckedChanged, which passes "O" back to this setter.
        ' Because the value is the same, the loop stops there.
        parity = "O"
        speed = "4800"
        sstop = "1"
        txtIPport.Text = port.ToString
        searchSerialPorts()
        ' iLanguage 1 selects the Italian labels; any other value selects the English ones.
        If globalForm.iLanguage = 1 Then
            lblReteIOT.Text = "Connessione IOT non usata"
            GroupBox2.Text = "Comunicazione IOT"
        Else
            lblReteIOT.Text = "IOT connection nont used"
            GroupBox2.Text = "IOT comunication"
        End If

        ' The handlers are passed in the order initScralbInterface takes them, and each one is a
        ' manage/menage method that only queues a GUI update.
        frmMainMDI.scralbManager.initScralbInterface(scralbComOpenEventHandler, scralbComCloseEventHandler, scralbDataReadyEventHandler, scralbOnDataReadKoEventHandler, scralbOnDataWriteKoEventHandler, scralbOncardNotPresentEventHandler, scralbcardPresentEventHandler, scralbOnDataWriteOKEventHandler, scralbDataReadOKEventHandler)

    End Sub

#Region "BRALANOR settings"
    ''' <summary>
    ''' Maps the text to a cmbStop index and a StopBits value, e.g. "1.5" gives index 2 and
    ''' OnePointFive. Setting the index fires cmbStop_SelectedIndexChanged, which calls this setter
    ''' again with the item text; that call does not change the index, so it raises no further
    ''' event.
    ''' </summary>
    Public Property sstop() As String
        Get
            Return serStop
        End Get
        Set(ByVal value As String)
            Select Case value
                Case "None"
                    cmbStop.SelectedIndex = 0
                    oStop = StopBits.None
                Case "1"
                    cmbStop.SelectedIndex = 1
                    oStop = StopBits.One
                Case "1.5"
                    cmbStop.SelectedIndex = 2
                    oStop = StopBits.OnePointFive
                Case "2"
                    cmbStop.SelectedIndex = 3
                    oStop = StopBits.Two
                Case Else
                    ' An empty value marks the text as rejected, so the stored text, the StopBits
                    ' value and the combo all stay as they were.
                    value = ""
            End Select
            If Not value = "" Then serStop = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts one letter of N, O, E, M or S and ticks the radio button whose name ends in that
    ''' letter. The radio's handler sends the same letter back here. Any other letter changes
    ''' nothing.
    ''' </summary>
    Public Property parity() As String
        Get
            Return serParity
        End Get
        Set(ByVal value As String)
            Select Case value
                Case "N"
                    rbN.Checked = True
                    oParity = System.IO.Ports.Parity.None
                Case "O"
                    rbO.Checked = True
                    oParity = System.IO.Ports.Parity.Odd
                Case "E"
                    rbE.Checked = True
                    oParity = System.IO.Ports.Parity.Even
                Case "M"
                    rbM.Checked = True
                    oParity = System.IO.Ports.Parity.Mark
                Case "S"
                    rbS.Checked = True
                    oParity = System.IO.Ports.Parity.Space
                Case Else
                    value = ""
            End Select
            If Not value = "" Then serParity = value
        End Set
    End Property

    ''' <summary>
    ''' Only these five rates are accepted. The text both picks the combo row and is parsed into
    ''' oSpeed, e.g. "9600" gives index 3 and oSpeed 9600. A rate such as "38400" is ignored, and
    ''' the previous rate stays in force.
    ''' </summary>
    Public Property speed() As String
        Get
            Return serSpeed
        End Get
        Set(ByVal value As String)
            Select Case value
                Case "1200"
                    cmbSpeed.SelectedIndex = 0
                    oSpeed = [Integer].Parse(value)
                Case "2400"
                    cmbSpeed.SelectedIndex = 1
                    oSpeed = [Integer].Parse(value)
                Case "4800"
                    cmbSpeed.SelectedIndex = 2
                    oSpeed = [Integer].Parse(value)
                Case "9600"
                    cmbSpeed.SelectedIndex = 3
                    oSpeed = [Integer].Parse(value)
                Case "19200"
                    cmbSpeed.SelectedIndex = 4
                    oSpeed = [Integer].Parse(value)
                Case Else
                    value = ""
            End Select
            If Not value = "" Then serSpeed = value
        End Set
    End Property

    ''' <summary>
    ''' Lets other forms tick or untick the serial box; ticking runs chkSeriale_CheckedChanged,
    ''' which opens the port only if a list entry other than the placeholder is selected.
    ''' </summary>
    Public Sub chkSerial_set(ByVal stat As Boolean)
        chkSeriale.Checked = stat
    End Sub

    Public Function chkSerial_status()
        Return chkSeriale.Checked
    End Function
#End Region

    ' ********************************************************************************
    '   Ricerca le porte seriali disponibili
    ' ********************************************************************************
    Sub searchSerialPorts()
        ' Finds Plug and Play devices whose name contains COM and whose manufacturer is FTDI or
        ' Prolific; these become the "(USB)" entries.
        Dim searcherUSB As New System.Management.ManagementObjectSearcher("SELECT * from Win32_PnpEntity where Name LIKE '%COM%' and ( Manufacturer ='FTDI' or Manufacturer = 'Prolific')")
        ' Lists the machine's serial ports; these are used only when USB-only is unticked.
        Dim searcher As New System.Management.ManagementObjectSearcher("SELECT * from Win32_SerialPort")
        ' Both selections are saved before the lists are cleared, because Clear drops them.
        Dim idxSeriale As Object = cmbPort.SelectedIndex
        Dim idxSerialeALB As Object = cmbPortALB.SelectedIndex
        Dim name As String
        Try
            cmbPort.Items.Clear()
            ' Entry 0 of both lists is a placeholder text, and everywhere in this form index 0
            ' means no port chosen.
            cmbPort.Items.Add(frmMainMDI.getLanguageText(54, 255))
            cmbPortALB.Items.Clear()
            cmbPortALB.Items.Add(frmMainMDI.getLanguageText(54, 255))

            For Each queryObj As System.Management.ManagementObject In searcherUSB.Get
                name = CStr(queryObj.GetPropertyValue("Name"))
                ' Keeps the text between the first "(" and the last character, dropping the
                ' closing bracket. For "X (COM5)", the bracket is at 2, so the substring starts at
                ' 3 with length 8-1-3 = 4 and gives "COM5". The six-character " (USB)" suffix is
                ' what the open handlers strip with Left(text, Len - 6).
                cmbPort.Items.Add(name.Substring(name.IndexOf("(") + 1, name.Length - 1 - (name.IndexOf("(") + 1)) + " (USB)")
                cmbPortALB.Items.Add(name.Substring(name.IndexOf("(") + 1, name.Length - 1 - (name.IndexOf("(") + 1)) + " (USB)")
            Next
            If Not chkUSBonly.Checked Then
                For Each queryObj As System.Management.ManagementObject In searcher.Get
                    name = CStr(queryObj.GetPropertyValue("Name"))
                    ' RS-232 ports get a suffix of the same length as the USB one. They go only
                    ' into the BRALANOR list; the ALB list only ever holds USB ports.
                    cmbPort.Items.Add(name.Substring(name.IndexOf("(") + 1, name.Length - 1 - (name.IndexOf("(") + 1)) + " (232)")
                Next
            End If

            'riseleziono la vecchia posizione
            If chkSeriale.Checked Then
                ' The previous position is restored only while the port is open, with
                ' bOnlyUpdateText set so the open port is not opened again. Otherwise the
                ' list goes back to the placeholder, and that selection change keeps chkSeriale
                ' unticked with the LED off.
                bOnlyUpdateText = True
                cmbPort.SelectedIndex = idxSeriale
                bOnlyUpdateText = False
            Else
                cmbPort.SelectedIndex = 0 'seleziono la prima nella lista
            End If

            If chkSerialeALB.Checked Then
                ' No bOnlyUpdateText guard is set here, so cmbPortALB_SelectedIndexChanged runs
                ' its full branch for the restored index.
                cmbPortALB.SelectedIndex = idxSerialeALB
            Else
                cmbPortALB.SelectedIndex = 0 'seleziono la prima nella lista
            End If


        Catch err As Exception
            ' Any exception from the WMI queries or from restoring a selection ends here as a
            ' message box; entries added before the failure stay in the lists.
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(54, 255) + " " + err.Message, My.Resources.iCancel, False, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reached from the checkbox itself and from cmbPort_SelectedIndexChanged. A ticked box with a
    ''' real port opens it, locks the list and the other link boxes and sets connectType 1. An
    ''' unticked box closes the port and unlocks them.
    ''' </summary>
    Private Sub chkSeriale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeriale.CheckedChanged
        Dim comName As String = ""

        ' Recorded on every change so chkUSBonly can be reverted to it while the port is open.
        bUsbOnly = chkUSBonly.Checked

        ' With the placeholder selected the box cannot stay ticked. Unticking it re-enters this
        ' handler, which takes the same placeholder branch again.
        If cmbPort.SelectedIndex = 0 Then chkSeriale.Checked = False

        If cmbPort.SelectedIndex = 0 Then
            pboxSeriale.BackgroundImage = My.Resources.LedOff.ToBitmap
            lblSeriale.Text = frmMainMDI.getLanguageText(49, 255)
            btnSearch.Enabled = True
        Else
            If chkSeriale.Checked Then
                chkRete.Enabled = False
                chkReteIOT.Enabled = False
                ' The hidden debug group decides whether the speed, stop bits and parity picked
                ' there are passed to BRALANOR232_OpenPort or left out.
                If Not grpDebug.Visible Then
                    ' Left(text, Len - 6) cuts the " (USB)" or " (232)" suffix, so "COM3 (232)" is
                    ' opened as "COM3".
                    frmMainMDI.BRALANOR232_OpenPort(Microsoft.VisualBasic.Left(cmbPort.Items(cmbPort.SelectedIndex).ToString, Len(cmbPort.Items(cmbPort.SelectedIndex).ToString) - 6))
                Else
                    frmMainMDI.BRALANOR232_OpenPort(Microsoft.VisualBasic.Left(cmbPort.Items(cmbPort.SelectedIndex).ToString, Len(cmbPort.Items(cmbPort.SelectedIndex).ToString) - 6), oSpeed, oStop, oParity)
                End If
                cmbPort.Enabled = False
                btnSearch.Enabled = False
                ' Marks serial as the active link; the timer paints the network LEDs only for
                ' types 2 and 3.
                frmMainMDI.connectType = 1
            Else
                chkRete.Enabled = True
                chkReteIOT.Enabled = True
                ' This branch also runs when cmbPort picks a real port while the box is unticked,
                ' so it calls BRALANOR232_ClosePort then as well.
                frmMainMDI.BRALANOR232_ClosePort()
                frmMainMDI.connectType = 0
                cmbPort.Enabled = True
                btnSearch.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' With the guard set, only the label is refreshed. Otherwise the placeholder unticks the box
    ''' and turns the LED off, and a real port is passed on to chkSeriale_CheckedChanged.
    ''' </summary>
    Private Sub cmbPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPort.SelectedIndexChanged
        If bOnlyUpdateText Then
            lblSeriale.Text = frmMainMDI.getLanguageText(49, 255)
        Else
            If cmbPort.SelectedIndex = 0 Then
                chkSeriale.Checked = False
                pboxSeriale.BackgroundImage = My.Resources.LedOff.ToBitmap
                lblSeriale.Text = frmMainMDI.getLanguageText(49, 255)
            Else
                chkSeriale_CheckedChanged(Me, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears a pending collision on the serial port, passing False through unchanged; if the clear
    ''' call returns False, an orange alert is shown. The timer's auto recovery calls this same
    ''' method.
    ''' </summary>
    Private Sub pboxBRALANORColl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxBRALANORColl.Click
        If frmMainMDI.BRALANOR232_IsCollision Then
            If Not frmMainMDI.BRALANOR232_ClearCollision(False) Then
                frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(138, 255) + " " + frmMainMDI.getLanguageText(139, 255), My.Resources.iAlert, False, False)
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        searchSerialPorts()
    End Sub

    ''' <summary>
    ''' Rebuilds the lists, then puts the previous index back under bOnlyUpdateText whether or not
    ''' the port is open. The change handler therefore only refreshes the label and never opens or
    ''' closes the port.
    ''' </summary>
    Sub reloadSerialCombo()
        Dim name(16) As String
        Dim idxSeriale As Integer = cmbPort.SelectedIndex
        Try
            searchSerialPorts()
            bOnlyUpdateText = True
            cmbPort.SelectedIndex = idxSeriale
            bOnlyUpdateText = False
        Catch err As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(54, 255) + " " + err.Message, My.Resources.iCancel, False, False)
        End Try
    End Sub


    '#####################################################################################
    '#####################################################################################

    Public Sub loadTooltips()
        ' Every title and tip text is taken from frmMainMDI.getLanguageText, so the tips use
        ' whatever language that call returns.
        serialeToolTip.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        serialeToolTip.SetToolTip(btnSearch, frmMainMDI.getLanguageText(131, 255))
        serialeToolTip.SetToolTip(pboxSeriale, frmMainMDI.getLanguageText(132, 255))
        serialeToolTip.SetToolTip(pboxBRALANORColl, frmMainMDI.getLanguageText(133, 255))
        serialeToolTip.SetToolTip(pboxBRALANOROn, frmMainMDI.getLanguageText(134, 255))
        serialeToolTip.SetToolTip(pboxBRALANORTraffic, frmMainMDI.getLanguageText(135, 255))
        serialeToolTip.SetToolTip(cmbPort, frmMainMDI.getLanguageText(136, 255))
        serialeToolTip.SetToolTip(chkSeriale, frmMainMDI.getLanguageText(137, 255))
    End Sub

    ''' <summary>
    ''' While the serial port is open the box snaps back to bUsbOnly and the list is left alone. The
    ''' snap-back fires this handler again, which leaves the same way. Otherwise the picture is
    ''' swapped to match and the lists are rebuilt.
    ''' </summary>
    Private Sub chkUSBonly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUSBonly.CheckedChanged
        If chkSeriale.Checked Then
            chkUSBonly.Checked = bUsbOnly
            Exit Sub
        End If

        If chkUSBonly.Checked Then
            ' PictureBox.Load reads the image file from the resources folder under the application
            ' directory.
            pBoxBRALANOR232.Load(My.Application.Info.DirectoryPath + "\resources\BRALANOR-USB.jpg")
        Else
            pBoxBRALANOR232.Load(My.Application.Info.DirectoryPath + "\resources\BRALANOR232.jpg")
        End If

        searchSerialPorts()
    End Sub

    ''' <summary>
    ''' Double-clicking the picture shows or hides the debug group, and that also decides whether
    ''' the settings chosen there reach BRALANOR232_OpenPort.
    ''' </summary>
    Private Sub pBoxBRALANOR232_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pBoxBRALANOR232.DoubleClick
        grpDebug.Visible = Not grpDebug.Visible
    End Sub

#Region "Debug"
    Private Sub rbParity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbN.CheckedChanged, rbS.CheckedChanged, rbO.CheckedChanged, rbM.CheckedChanged, rbE.CheckedChanged
        Dim radio As RadioButton = CType(sender, RadioButton)
        ' Unticking the previous button fires this too, so only the newly checked one sets the
        ' parity. The last letter of its name is the value, e.g. rbE gives "E".
        If radio.Checked Then parity = Microsoft.VisualBasic.Right(sender.name, 1)
    End Sub

    Private Sub cmbSpeed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSpeed.SelectedIndexChanged
        ' The item text goes through the speed setter, which ignores anything but its five rates.
        speed = cmbSpeed.Items(cmbSpeed.SelectedIndex)
    End Sub

    Private Sub cmbStop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStop.SelectedIndexChanged
        sstop = cmbStop.Items(cmbStop.SelectedIndex)
    End Sub

#End Region
    ''' <summary>
    ''' Runs four independent updates: the TCP LED from client.Connected under connectType 2, the
    ''' idle label otherwise, the IOT LED from ws.ReadyState under connectType 3, and collision auto
    ''' recovery. The TCP part is skipped while bConnectionError holds, so a failure message stays
    ''' visible.
    ''' </summary>
    Private Sub tmrRestoreCommunication_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRestoreCommunication.Tick
        If frmMainMDI.connectType = 2 Then
            If Not bConnectionError Then
                If Not client.Connected Then
                    pBoxRete.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                    lblRete.Text = globalForm.getLanguageText(357, 255) + " " + txtIPAddress.Text
                Else
                    pBoxRete.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                    lblRete.Text = globalForm.getLanguageText(356, 255) + " " + txtIPAddress.Text
                End If
            End If
        Else
            If Not bConnectionError Then
                pBoxRete.BackgroundImage = My.Resources.LedOff.ToBitmap
                lblRete.Text = globalForm.getLanguageText(358, 255)
            End If
        End If

        If frmMainMDI.connectType = 3 Then
            ' Open shows green, Connecting or Closing shows yellow and Closed shows off; any other
            ' state leaves the image as it was.
            Select Case ws.ReadyState
                Case WebSocketSharp.WebSocketState.Open
                    pBoxReteIOT.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                Case WebSocketSharp.WebSocketState.Connecting, WebSocketSharp.WebSocketState.Closing
                    pBoxReteIOT.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
                Case WebSocketSharp.WebSocketState.Closed
                    pBoxReteIOT.BackgroundImage = My.Resources.LedOff.ToBitmap
            End Select
        End If

        ' Auto recovery needs both the serial port open and chkAutoRecover ticked. A pending
        ' collision is then cleared as if the collision picture had been clicked.
        If Not frmMainMDI.BRALANOR232.IsOpen Or Not chkAutoRecover.Checked Then
            Exit Sub
        Else
            If frmMainMDI.BRALANOR232_IsCollision Then
                pboxBRALANORColl_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub txtIPAddress_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddress.KeyPress
        Dim keyval As Integer = Asc(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Ticking validates the address and port, connects with a two-second limit and sends a
    ''' handshake; both the timeout and a refused handshake untick the box. Unticking sends a stop
    ''' message, closes the client and resets the LEDs, labels and connectType.
    ''' </summary>
    Private Sub chkRete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRete.CheckedChanged
        Const CTimeout As Integer = 2000

        If chkRete.Checked Then
            If Not globalForm.progGuidata Is Nothing Then globalForm.progGuidata.btnLoadFromSupervisor.Visible = True
            '
            ' Check IP Address input
            '
            Dim strArray As Array = Nothing
            Dim ipcnt As Integer = 0
            Dim ip As Integer
            Dim adr As Byte() = New Byte(3) {}
            Dim adr2 As Byte() = New Byte(3) {}
            Dim cb As AsyncCallback = Nothing
            Dim manualResetEvent As Object = Nothing
            Dim strStatus = ""

            Try
                '
                ' string copy to char array
                '
                Dim input As Char() = txtIPAddress.Text.ToCharArray()
                '
                ' Check first char
                '
                If (Asc(input(0)) < 48 Or Asc(input(0)) > 57) Then
                    '
                    ' Network name
                    '
                    Dim ipentry As Net.IPHostEntry = System.Net.Dns.GetHostEntry(txtIPAddress.Text.Trim())
                    Dim ips() As Net.IPAddress = ipentry.AddressList
                    If ips.Length > 0 Then
                        ' Only the first resolved address is used. An IPv6 address has no dots, so
                        ' it splits into one part and the count below refuses it.
                        strArray = Microsoft.VisualBasic.Split(DirectCast(ips.ElementAt(0), System.Net.IPAddress).ToString(), ".")
                        strStatus = DirectCast(ips.ElementAt(0), System.Net.IPAddress).ToString
                    End If

                Else
                    '
                    ' IP address
                    '
                    strArray = Microsoft.VisualBasic.Split(txtIPAddress.Text, ".")
                    strStatus = txtIPAddress.Text
                End If

                For Each s As String In strArray
                    If strArray(ipcnt) = "" Then Exit For
                    If Int32.Parse(strArray(ipcnt)) > 255 Then Exit For
                    If ipcnt = 0 And Int32.Parse(strArray(ipcnt)) = 0 Then Exit For
                    ipcnt += 1
                Next
            Catch
                ' An empty address, a name that does not resolve or a part that is not a number
                ' is refused below as an address out of range.
                ipcnt = 0
            End Try
            ' Unticking re-runs this handler down its off branch before this call exits.
            If ipcnt <> 4 Then
                chkRete.Checked = False
                Exit Sub
            End If

            '
            ' Check IP Port input
            '
            Int32.TryParse(txtIPport.Text, ip)
            ' TryParse leaves ip at 0 on bad text, so an empty port is refused, and so is any port
            ' below 1024 such as 80.
            If (ip < 1024 Or ip > 65535) Then
                chkRete.Checked = False
                Exit Sub
            End If

            '
            ' Try to connect
            '
            Try
                ' Cleared before the attempt so the timer goes back to repainting the TCP status.
                bConnectionError = False
                port = ip

                Cursor = Cursors.WaitCursor

                client = New System.Net.Sockets.TcpClient
                ' strStatus holds the resolved address or the typed text; no callback or state
                ' object is passed.
                Dim result As IAsyncResult = client.BeginConnect(System.Net.IPAddress.Parse(strStatus), port, cb, manualResetEvent)
                ' WaitOne is True once the attempt completes within two seconds, and a VB Boolean
                ' True converts to -1. Any nonzero value therefore goes on to the handshake, and a
                ' timeout throws below.
                Dim success As Integer = result.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(2))
                If success <> 0 Then

                    '
                    ' connected
                    '
                    frmMainMDI.connectType = 2

                    frmMainMDI.newMessageBoxClose()
                    ' Each array holds four bytes with three letters filled in and the fourth left
                    ' at zero; the sends pass offset 0 and count 3.
                    adr(0) = Convert.ToByte(AscW("S"))
                    adr(1) = Convert.ToByte(AscW("T"))
                    adr(2) = Convert.ToByte(AscW("M"))
                    adr2(0) = Convert.ToByte(AscW("B"))
                    adr2(1) = Convert.ToByte(AscW("S"))
                    adr2(2) = Convert.ToByte(AscW("A"))
                    chkSeriale.Enabled = False
                    chkReteIOT.Enabled = False
                    ' The first letter set is tried first and the second only if that send returns
                    ' False. When both fail, the link is dropped and the serial and IOT boxes are
                    ' unlocked again.
                    If Not frmMainMDI.sendTCPstream("ABR", adr, 0, 3, False, True) Then
                        If Not frmMainMDI.sendTCPstream("ABR", adr2, 0, 3, False, True) Then
                            frmMainMDI.connectType = 0
                            chkRete.Checked = False
                            chkSeriale.Enabled = True
                            chkReteIOT.Enabled = True
                        End If
                    Else
                        txtIPAddress.Enabled = False
                        txtIPport.Enabled = False

                        'blocco tutto il traffico
                        pboxBSAtx.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                        lblBSAtx.Text = frmMainMDI.getLanguageText(380, 255)
                        pboxBSArx.BackgroundImage = My.Resources.LedVerdeOff.ToBitmap
                        lblBSArx.Text = frmMainMDI.getLanguageText(382, 255)
                        lblRete.Text = frmMainMDI.getLanguageText(356, 255) + " " + txtIPAddress.Text
                        pBoxRete.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                    End If
                    ' The message counter restarts at 0 after every attempt that got a connection.
                    frmMainMDI.iTCPmsgCount = 0
                Else
                    ' This exact message marks a timeout, and the Catch tests for it to choose the
                    ' yellow LED over the red one.
                    Throw New Exception("Failed to connect")
                End If
            Catch err As Exception
                bConnectionError = True
                chkSeriale.Enabled = True
                chkReteIOT.Enabled = True
                chkRete.Checked = False
                frmMainMDI.connectType = 0
                ' A timeout shows a yellow LED with message 428; any other exception, such as a
                ' bad address for IPAddress.Parse, shows red.
                If (err.Message = "Failed to connect") Then
                    lblRete.Text = frmMainMDI.getLanguageText(428, 255) + " " + txtIPAddress.Text
                    pBoxRete.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
                    ' DoEvents repaints the label and LED now, since the handler is still holding
                    ' the window thread.
                    My.Application.DoEvents()
                Else
                    pBoxRete.BackgroundImage = My.Resources.LedRossoOn.ToBitmap
                    lblRete.Text = frmMainMDI.getLanguageText(357, 255)
                End If
            Finally
                Cursor = Cursors.Default
            End Try
            ' The supervisor buttons appear only if the link is still type 2 and the client
            ' reached through globalForm.serial is connected.
            If Not globalForm.progGuidata Is Nothing Then
                If frmMainMDI.connectType = 2 Then
                    If globalForm.serial.client.Connected = True Then
                        globalForm.progGuidata.btnLoadFromSupervisor.Visible = True
                    End If

                End If
            End If

            If Not globalForm.progSemplificata Is Nothing Then
                If frmMainMDI.connectType = 2 Then
                    If globalForm.serial.client.Connected = True Then
                        globalForm.progSemplificata.btnLoadFromSupervisor.Visible = True
                    End If

                End If
            End If
        Else
            ' The stop message goes out before the socket is closed. If the send or close throws,
            ' the Catch sets the not-connected label, and the Finally resets the LEDs, counters,
            ' connectType and locks either way.
            Try
                Dim adr(3) As Byte
                adr(0) = Convert.ToByte(AscW("S"))
                adr(1) = Convert.ToByte(AscW("P"))
                adr(2) = Convert.ToByte(AscW("M"))
                frmMainMDI.sendTCPstream("ABR", adr, 0, 3, False, True)
                client.Close()
                lblRete.Text = frmMainMDI.getLanguageText(359, 255)
            Catch
                pBoxRete.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                lblRete.Text = frmMainMDI.getLanguageText(357, 255)
            Finally
                pBoxRete.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                frmMainMDI.connectType = 0
                pboxBSArx.BackgroundImage = My.Resources.LedOff.ToBitmap
                ledRX = 0
                ledTX = 0
                lblBSArx.Text = frmMainMDI.getLanguageText(383, 255)
                chkSeriale.Enabled = True
                chkReteIOT.Enabled = True
                pboxBSAtx.BackgroundImage = My.Resources.LedOff.ToBitmap
                lblBSAtx.Text = frmMainMDI.getLanguageText(383, 255)
                txtIPAddress.Enabled = True
                txtIPport.Enabled = True
            End Try
            ' The supervisor buttons are hidden on every untick, even if no connection was made.
            If Not globalForm.progGuidata Is Nothing Then
                globalForm.progGuidata.btnLoadFromSupervisor.Visible = False
                globalForm.progGuidata.btnPrgStart.Visible = False
            End If

            If Not globalForm.progSemplificata Is Nothing Then
                globalForm.progSemplificata.btnLoadFromSupervisor.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only with a TCP link up: it sends "PONG" with no payload and lights the TX LED for 15 tmrLED
    ''' ticks.
    ''' </summary>
    Private Sub btnCheckLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckLAN.Click
        Cursor = Cursors.WaitCursor
        If frmMainMDI.connectType = 2 Then
            frmMainMDI.sendTCPstream("PONG", Nothing, 0, 0, False, False)
            pboxBSAtx.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
            lblBSAtx.Text = frmMainMDI.getLanguageText(379, 255)
            ledTX = 15
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each nonzero counter drops by one per tick, and its LED and label are reset on the tick that
    ''' reaches zero; e.g. ledTX 15 goes dark on the 15th tick. A counter already at 0 is not
    ''' touched, so nothing is repainted then.
    ''' </summary>
    Private Sub tmrLED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLED.Tick
        If ledTX <> 0 Then
            ledTX = ledTX - 1
            If ledTX = 0 Then
                pboxBSAtx.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                lblBSAtx.Text = frmMainMDI.getLanguageText(380, 255)
            End If
        End If

        If ledRX <> 0 Then
            ledRX = ledRX - 1
            If ledRX = 0 Then
                pboxBSArx.BackgroundImage = My.Resources.LedVerdeOff.ToBitmap
                lblBSArx.Text = frmMainMDI.getLanguageText(382, 255)
            End If
        End If

        If ledLINK <> 0 Then
            ledLINK = ledLINK - 1
            If ledLINK = 0 Then
                pboxBSAlink.BackgroundImage = My.Resources.LedVerdeOff.ToBitmap
                lblBSAlink.Text = frmMainMDI.getLanguageText(424, 255)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lets only digits (48 to 57) and Backspace (8) through; any other key has its KeyChar
    ''' overwritten.
    ''' </summary>
    Private Sub txtIPport_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIPport.KeyPress
        Dim keyval As Integer = Asc(e.KeyChar)
        If keyval < 48 And keyval <> 8 Then
            e.KeyChar = ""
        Else
            If keyval > 57 Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    '
    ' Riferimenti per IOT
    ' https://www.paradigmadigitale.com/java/websocket-il-nuovo-protocollo-di-comunicazione/
    '
    Private Sub chkReteIOT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReteIOT.CheckedChanged
        ' Follows the same validation as the TCP tab, then connects a WebSocket. When the socket
        ' reports Open, the TCP and serial boxes are locked, connectType becomes 3 and the
        ' handshake is sent. An exception unticks the box and unlocks the fields.
        Dim strArray As Array = Nothing
        Dim ipcnt As Integer = 0
        Dim ip As Integer
        Dim adr As Byte() = New Byte(3) {}
        Dim cb As AsyncCallback = Nothing
        Dim manualResetEvent As Object = Nothing
        Dim strStatus = ""
        ' A new encoder is made here because onWSMessage decodes with it.
        asciiEncoder = New System.Text.ASCIIEncoding
        '
        ' Abilito
        '
        If chkReteIOT.Checked Then
            If Not globalForm.progGuidata Is Nothing Then globalForm.progGuidata.btnLoadFromSupervisor.Visible = True
            Try
                '
                ' string copy to char array
                '
                Dim input As Array = txtIPAddressIOT.Text.ToCharArray()
                '
                ' Check first char
                '
                If (Asc(input(0)) < 48 Or Asc(input(0)) > 57) Then
                    '
                    ' Network name
                    '
                    Dim ipentry As Net.IPHostEntry = System.Net.Dns.GetHostEntry(txtIPAddressIOT.Text.Trim())
                    Dim ips() As Net.IPAddress = ipentry.AddressList
                    If ips.Length > 0 Then
                        strArray = Microsoft.VisualBasic.Split(DirectCast(ips.ElementAt(0), System.Net.IPAddress).ToString(), ".")
                        strStatus = DirectCast(ips.ElementAt(0), System.Net.IPAddress).ToString
                    End If

                Else
                    '
                    ' IP address
                    '
                    strArray = Microsoft.VisualBasic.Split(txtIPAddressIOT.Text, ".")
                    strStatus = txtIPAddressIOT.Text
                End If

                For Each s As String In strArray
                    If strArray(ipcnt) = "" Then Exit For
                    ' NumberStyles.Number also accepts group separators and a trailing sign, which
                    ' the TCP tab's plain parse does not.
                    If Int32.Parse(strArray(ipcnt), System.Globalization.NumberStyles.Number) > 255 Then Exit For
                    If ipcnt = 0 And Int32.Parse(strArray(ipcnt), System.Globalization.NumberStyles.Number) = 0 Then Exit For
                    ipcnt += 1
                Next
            Catch
                ' As on the TCP tab, an address that cannot be read is refused below.
                ipcnt = 0
            End Try
            If ipcnt <> 4 Then
                chkReteIOT.Checked = False
                Exit Sub
            End If

            '
            ' Check IP Port input
            '
            Int32.TryParse(txtIPportIOT.Text, ip)
            If (ip < 1024 Or ip > 65535) Then
                chkReteIOT.Checked = False
                Exit Sub
            End If

            '
            ' Try to connect
            '
            Try
                port = ip
                ws = New WebSocketSharp.WebSocket("ws://" + strStatus + ":" + CStr(port), {"binary", "base64"})
                '
                ' Registrazione callback
                '
                AddHandler ws.OnMessage, AddressOf onWSMessage
                AddHandler ws.OnClose, AddressOf onWSOnClose
                ws.Log.Level = WebSocketSharp.LogLevel.Trace
                ' Connect returns after the handshake finishes or fails, so ReadyState can be
                ' checked right after it.
                ws.Connect()

                If ws.ReadyState = WebSocketSharp.WebSocketState.Open Then
                    '
                    ' connessione aperta corretta
                    '
                    wsConnectionStatus = True
                    If globalForm.iLanguage = 1 Then
                        lblReteIOT.Text = "Connesso al server " + strStatus
                    Else
                        lblReteIOT.Text = "Connected to server " + strStatus
                    End If
                    chkSeriale.Enabled = False
                    chkRete.Enabled = False

                    txtIPAddressIOT.Enabled = False
                    txtIPportIOT.Enabled = False
                    Console.WriteLine("STM")
                    frmMainMDI.connectType = 3
                    frmMainMDI.newMessageBoxClose()
                    Dim adr2 As Byte() = New Byte(2) {83, 84, 77}
                    ' connectType is already 3 when the handshake goes out through
                    ' sendWebSocketMessage.
                    frmMainMDI.sendWebSocketMessage("ABR", adr2, 0, 3, False, True)
                End If

            Catch err As Exception
                chkSeriale.Enabled = True
                chkRete.Enabled = True
                chkReteIOT.Checked = False
                txtIPAddressIOT.Enabled = True
                txtIPportIOT.Enabled = True
            End Try

        Else
            '
            ' Disabilito
            '
            Cursor = Cursors.WaitCursor
            pBoxReteIOT.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
            If Not ws Is Nothing Then ws.Close()
            Cursor = Cursors.Default
            pBoxReteIOT.BackgroundImage = My.Resources.LedOff.ToBitmap
            txtIPAddressIOT.Enabled = True
            txtIPportIOT.Enabled = True
            If globalForm.iLanguage = 1 Then
                lblReteIOT.Text = "Connessione IOT non usata"
            Else
                lblReteIOT.Text = "IOT connection nont used"
            End If
            chkSeriale.Enabled = True
            chkRete.Enabled = True
            frmMainMDI.connectType = 0
            If Not globalForm.progGuidata Is Nothing Then globalForm.progGuidata.btnLoadFromSupervisor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Turns each received byte into a character with the ASCII encoder, so bytes above 127 become
    ''' "?". It appends the text to wsRXStringBuffer and raises wsNewData for a poller to collect
    ''' through getWsRXBuffer.
    ''' </summary>
    Sub onWSMessage(sender As Object, e As WebSocketSharp.MessageEventArgs)
        Dim rxdata As String = ""
        Dim asciiChars As Char() = asciiEncoder.GetChars(e.RawData)

        For i As Integer = 0 To e.RawData.Length - 1
            If e.RawData(i) < &H20 Then
                rxdata += asciiChars(i)
            Else
                rxdata += asciiChars(i)
            End If
        Next
        System.Console.WriteLine(" WB Packet ricevuto da BRALANOR " + rxdata)
        wsRXStringBuffer += rxdata
        wsNewData = True
    End Sub

    Sub onWSOnClose()
        ' Unticking runs the off branch of chkReteIOT_CheckedChanged, on the window's thread when the
        ' socket's own thread reports the close.
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(AddressOf onWSOnClose))
            Exit Sub
        End If
        chkReteIOT.Checked = False
    End Sub

    ''' <summary>
    ''' Returns everything received since the last call and empties the buffer. Before any message
    ''' has arrived it returns Nothing, which VB string comparison treats as equal to "".
    ''' </summary>
    Function getWsRXBuffer() As String
        Dim buff As String = ""
        buff = wsRXStringBuffer
        wsRXStringBuffer = ""
        wsNewData = False
        Return buff
    End Function

    ''' <summary>
    ''' Sends only while the socket is Open; otherwise the bytes are dropped, and an exception from
    ''' Send is swallowed.
    ''' </summary>
    Sub webSocketSendData(ByVal cmdt As Byte())
        If ws.ReadyState = WebSocketSharp.WebSocketState.Open Then
            Try
                ws.Send(cmdt)
            Catch
            End Try
        Else
            Exit Sub
        End If
    End Sub
    '#####################################################################################
    '#####################################################################################

    Private Sub cmbPortALB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPortALB.SelectedIndexChanged
        ' With the guard set, only the label changes. The placeholder unticks the box and turns
        ' the LED off; a real port turns the LED red with text 51 until the open callback paints
        ' it green.
        If bOnlyUpdateText Then
            lblSerialeALB.Text = frmMainMDI.getLanguageText(49, 255)
        Else
            If cmbPortALB.SelectedIndex = 0 Then
                chkSerialeALB.Checked = False
                pboxSerialeALB.BackgroundImage = My.Resources.LedOff.ToBitmap
                lblSerialeALB.Text = frmMainMDI.getLanguageText(49, 255)
            Else
                pboxSerialeALB.BackgroundImage = My.Resources.LedRossoOn.ToBitmap
                lblSerialeALB.Text = frmMainMDI.getLanguageText(51, 255)
            End If
        End If
    End Sub

    Private Sub btnSearchALB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchALB.Click
        searchSerialPorts()
    End Sub

    Private Sub chkSerialeALB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSerialeALB.CheckedChanged
        ' Left(text, Len - 6) strips the " (USB)" suffix, so "COM12 (USB)" becomes "COM12".
        Dim comName As String = Microsoft.VisualBasic.Left(cmbPortALB.Items(cmbPortALB.SelectedIndex).ToString, Len(cmbPortALB.Items(cmbPortALB.SelectedIndex).ToString) - 6)
        If cmbPortALB.SelectedIndex = 0 Then chkSerialeALB.Checked = False

        If cmbPortALB.SelectedIndex = 0 Then
            pboxSerialeALB.BackgroundImage = My.Resources.LedOff.ToBitmap
            lblSerialeALB.Text = frmMainMDI.getLanguageText(49, 255)
            btnSearchALB.Enabled = True
        Else
            If chkSerialeALB.Checked Then

                ' No controls change here; the GUI is updated later, when scralbManager reports
                ' the port opened or closed through its callbacks.
                frmMainMDI.scralbManager.connectToScralb(comName)
            Else
                frmMainMDI.scralbManager.disconnectFromScralb()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks scralbManager to read the whole card; the data comes back through
    ''' manageScralbDataReady.
    ''' </summary>
    Sub scralbDataRequest()
        ' 
        ' procedura di "Data Request"
        ' 
        frmMainMDI.scralbManager.readAllcardMemory()

    End Sub

    ''' <summary>
    ''' Two callback shapes: without arguments, or carrying the card data.
    ''' </summary>
    Public Delegate Sub CallbackWithNoParameters()
    Public Delegate Sub CallbackWithParameters(ByVal cardData As LibScralb.ScralbCardData)

    Public Delegate Sub DelegateForCardPage()
    Public Delegate Sub DelegatePtrToFillPage(ByVal cardData As LibScralb.ScralbCardData)

    ''' <summary>
    ''' Each manage/menage method is a callback handed to scralbManager. It only queues its matching
    ''' UpdateGUI method on the window thread with BeginInvoke and returns without waiting, so the
    ''' controls are touched on that thread.
    ''' </summary>
    Public Sub menageScralbComOpenCallback()
        Me.BeginInvoke(Me.delegateScralbComOpenGUIUpdater)
    End Sub

    Public Sub scralbComOpenUpdateGUI()
        cmbPortALB.Enabled = False
        btnSearchALB.Enabled = False
        pboxSerialeALB.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
        lblSerialeALB.Text = frmMainMDI.getLanguageText(52, 255)
    End Sub

    Public Sub menageScralbComCloseCallback()
        Me.BeginInvoke(Me.delegateScralbComCloseGUIUpdater)
    End Sub

    ''' <summary>
    ''' The label is left as it was, and only the locks and the LED are reset.
    ''' </summary>
    Public Sub scralbComCloseUpdateGUI()
        cmbPortALB.Enabled = True
        btnSearchALB.Enabled = True
        pboxSerialeALB.BackgroundImage = My.Resources.LedOff.ToBitmap
    End Sub

    ''' <summary>
    ''' The wizard gets only the raw word map, while the card page gets the whole card data object.
    ''' </summary>
    Public Sub scralbDataReadyUpdateGUI(ByVal cardData As LibScralb.ScralbCardData)
        frmMainMDI.cardWizard.fillPage(cardData.rawMap.words)
        frmMainMDI.gestioneCard.fillPage(cardData)
    End Sub

    Public Sub manageScralbDataReady(ByVal cardData As LibScralb.ScralbCardData)
        ' The card data is wrapped in an Object array because BeginInvoke passes its arguments
        ' that way.
        Me.BeginInvoke(Me.delegateScralbDataReadyGUIUpdater, New Object() {cardData})
    End Sub

    Public Sub menageScralbCardPresentCallback()
        Me.BeginInvoke(Me.delegateCardPresentGUIUpdater)
    End Sub

    Public Sub cardPresentUpdateGUI()
        frmMainMDI.gestioneCard.showCardPresentEvent()
        frmMainMDI.cardWizard.cardPresentEvent()

    End Sub

    Public Sub menageScralbCardNotPresentCallback()
        Me.BeginInvoke(Me.delegateCardNotPresentGUIUpdater)
    End Sub

    Public Sub cardNotPresentUpdateGUI()
        frmMainMDI.gestioneCard.showCardRemovedEvent()
        frmMainMDI.cardWizard.cardRemovedEvent()
    End Sub

    Public Sub manageScralbDataReadOK()
        Me.BeginInvoke(Me.delegateScralbDataReadOKGUIUpdater)

    End Sub

    Public Sub scralbDataReadOKUpdateGUI()

        frmMainMDI.gestioneCard.showCardReadOkEvent()
        frmMainMDI.cardWizard.showCardReadOkEvent()

    End Sub

    Public Sub manageScralbDataReadRequestError()
        Me.BeginInvoke(Me.delegateScralbDataReadKoGUIUpdater)
    End Sub

    Public Sub scralbDataReadRequestErrorUpdateGUI()
        frmMainMDI.cardWizard.showErrorFromScralb()
        frmMainMDI.gestioneCard.showErrorFromScralb()
    End Sub

    Public Sub manageScralbDataWriteOK()
        Me.BeginInvoke(Me.delegateScralbDataWriteOKGUIUpdater)

    End Sub

    Public Sub scralbDataWriteOKUpdateGUI()
        frmMainMDI.gestioneCard.showCardProgramOkEvent()
        frmMainMDI.cardWizard.showCardProgramOkEvent()
    End Sub

    Public Sub manageScralbDataWriteError()
        Me.BeginInvoke(Me.delegateScralbDataWriteKoGUIUpdater)
    End Sub

    Public Sub scralbDataWriteErrorUpdateGUI()
        frmMainMDI.gestioneCard.showCardProgramKoEvent()
        frmMainMDI.cardWizard.showCardProgramKoEvent()
    End Sub


    ''' <summary>
    ''' Each pair holds the handler given to initScralbInterface and the GUI updater its BeginInvoke
    ''' queues. Field initializers create both before frmSerial_Load passes the handlers on.
    ''' </summary>
    Dim scralbComOpenEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.menageScralbComOpenCallback)
    Dim delegateScralbComOpenGUIUpdater As New DelegateForCardPage(AddressOf Me.scralbComOpenUpdateGUI)
    Dim scralbComCloseEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.menageScralbComCloseCallback)
    Dim delegateScralbComCloseGUIUpdater As New DelegateForCardPage(AddressOf Me.scralbComCloseUpdateGUI)
    Dim scralbDataReadyEventHandler As CallbackWithParameters = New CallbackWithParameters(AddressOf Me.manageScralbDataReady)
    Dim delegateScralbDataReadyGUIUpdater As New DelegatePtrToFillPage(AddressOf Me.scralbDataReadyUpdateGUI)
    Dim scralbcardPresentEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.menageScralbCardPresentCallback)
    Dim delegateCardPresentGUIUpdater As New DelegateForCardPage(AddressOf Me.cardPresentUpdateGUI)

    Dim scralbOncardNotPresentEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.menageScralbCardNotPresentCallback)
    Dim delegateCardNotPresentGUIUpdater As New DelegateForCardPage(AddressOf Me.cardNotPresentUpdateGUI)
    Dim scralbDataReadOKEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.manageScralbDataReadOK)

    Dim delegateScralbDataReadOKGUIUpdater As New CallbackWithNoParameters(AddressOf Me.scralbDataReadOKUpdateGUI)

    Dim scralbOnDataReadKoEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.manageScralbDataReadRequestError)
    Dim delegateScralbDataReadKoGUIUpdater As New CallbackWithNoParameters(AddressOf Me.scralbDataReadRequestErrorUpdateGUI)

    Dim scralbOnDataWriteKoEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.manageScralbDataWriteError)
    Dim delegateScralbDataWriteKoGUIUpdater As New CallbackWithNoParameters(AddressOf Me.scralbDataWriteErrorUpdateGUI)


    Dim scralbOnDataWriteOKEventHandler As CallbackWithNoParameters = New CallbackWithNoParameters(AddressOf Me.manageScralbDataWriteOK)
    Dim delegateScralbDataWriteOKGUIUpdater As New CallbackWithNoParameters(AddressOf Me.scralbDataWriteOKUpdateGUI)

End Class
