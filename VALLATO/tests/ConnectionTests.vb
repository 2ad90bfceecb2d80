Imports System.IO
Imports System.Reflection

''' <summary>
''' The connection panel (LAN, serial port, WebSocket), the service login, the
''' language, the About box, the catalogue search and the window positions.
''' </summary>
Public Class ConnectionTests

    Private ReadOnly main As VALLATO.frmMainMDI = TheProgram.Main()

    ''' <summary>The LAN tab links to the bus stand-in, checks the link and lets it go.</summary>
    <Fact>
    Public Sub ConnectsOverLanChecksTheLinkAndDisconnects()
        Dim serial As VALLATO.frmSerial = main.serial
        Using gw As New Gateway()
            Run(Sub()
                    serial.txtIPAddress.Text = "127.0.0.1"
                    serial.txtIPport.Text = "7001"
                    serial.chkRete.Checked = True
                End Sub)
            Assert.Equal(2, CInt(Eval(Function() main.connectType)))
            Assert.Equal(LanguageText(356) & " 127.0.0.1", Eval(Function() serial.lblRete.Text))
            Assert.False(Eval(Function() serial.chkSeriale.Enabled OrElse serial.chkReteIOT.Enabled OrElse serial.txtIPAddress.Enabled))
            Assert.True(WaitUntil(Function() gw.Output.Contains("<- ABR|STM")))

            Click(serial.btnCheckLAN)
            Assert.True(WaitUntil(Function() serial.lblBSAlink.Text = LanguageText(423)), gw.Output)
            Assert.Contains("<- PONG", gw.Output)

            Run(Sub() serial.chkRete.Checked = False)
            Assert.Equal(0, CInt(Eval(Function() main.connectType)))
            Assert.True(Eval(Function() serial.chkSeriale.Enabled AndAlso serial.chkReteIOT.Enabled AndAlso serial.txtIPAddress.Enabled))
            Assert.True(WaitUntil(Function() gw.Output.Contains("<- ABR|SPM")))
        End Using
    End Sub

    ''' <summary>More than one read (5001 bytes) waits on the LAN link while the program is busy sending: the link stays and every packet is taken.</summary>
    <Fact>
    Public Sub MoreThanOneReadWaitingOnTheLanLinkIsTakenWhole()
        Dim c As VALLATO.frmCommands = main.commands
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.CompositoreFrameMnu.PerformClick()
                    c.optCampi.Checked = True
                    c.txtTyp.Text = "78"
                    c.txtDest.Text = "8"
                    c.txtDestAdd.Text = "62"
                    c.txtSend.Text = "0"
                    c.txtSendAdd.Text = "01"
                    c.txtData.Text = "02 FF FF FF FF FF"
                End Sub)
            Dim before As Integer = Eval(Function() CInt(main.iTCPmsgCount))
            ' No device at 62: the stand-in sends back each frame alone, 37 bytes.
            Run(Sub()
                    For k As Integer = 1 To 200
                        c.btnPlay.PerformClick()
                    Next
                    Do Until main.serial.client.Available > 5001
                        Threading.Thread.Sleep(20)
                    Loop
                End Sub)
            Assert.True(WaitUntil(Function() CInt(main.iTCPmsgCount) - before = 200), CStr(Eval(Function() main.iTCPmsgCount)))
            Assert.True(Eval(Function() main.serial.chkRete.Checked AndAlso main.connectType = 2))
            Run(Sub() c.Close())
            DisconnectLan()
        End Using
    End Sub

    ''' <summary>The LAN tab refuses an address out of range, starting with 0, empty or with a part not a number, a port under 1024 or empty, a port where nothing listens.</summary>
    <Theory>
    <InlineData("127.0.0.256", "7001")>
    <InlineData("0.0.0.1", "7001")>
    <InlineData("", "7001")>
    <InlineData("127.0.x.1", "7001")>
    <InlineData("127.0.0.1", "1000")>
    <InlineData("127.0.0.1", "")>
    <InlineData("127.0.0.1", "7002")>
    Public Sub ABadAddressOrPortIsRefused(ByVal address As String, ByVal port As String)
        Dim serial As VALLATO.frmSerial = main.serial
        Using gw As New Gateway()
            Run(Sub()
                    serial.txtIPAddress.Text = address
                    serial.txtIPport.Text = port
                    serial.chkRete.Checked = True
                End Sub)
            Assert.False(Eval(Function() serial.chkRete.Checked))
            Assert.Equal(0, CInt(Eval(Function() main.connectType)))
            Assert.True(Eval(Function() serial.txtIPAddress.Enabled AndAlso serial.chkSeriale.Enabled AndAlso serial.chkReteIOT.Enabled))
            Assert.DoesNotContain("<- ABR", gw.Output)
        End Using
        Run(Sub() serial.txtIPport.Text = "7001")
    End Sub

    ''' <summary>The COM tab: the port list comes from WMI; with nothing on the port the open fails and the panel lets it go.</summary>
    <Fact>
    Public Sub TheSerialPortListedButNotAttachedFailsToOpenAndIsReleased()
        Dim serial As VALLATO.frmSerial = main.serial
        Dim machinePorts As Integer = IO.Ports.SerialPort.GetPortNames().Length
        Run(Sub() serial.chkUSBonly.Checked = False)
        Assert.Equal(2 + machinePorts, CInt(Eval(Function() serial.cmbPort.Items.Count)))
        Run(Sub() serial.chkUSBonly.Checked = True)
        Assert.Equal({LanguageText(54), "COM5 (USB)"}, Eval(Function() serial.cmbPort.Items.Cast(Of String)().ToArray()))

        Run(Sub()
                serial.cmbPort.SelectedIndex = 1
                serial.chkSeriale.Checked = True
            End Sub)
        Assert.True(Eval(Function() main.portErr))
        Assert.False(Eval(Function() main.BRALANOR232.IsOpen))
        Assert.Equal("COM5", Eval(Function() main.BRALANOR232.PortName))
        ' The status timer finds the port closed, so the panel unticks it and lists the ports again.
        Assert.True(WaitUntil(Function() Not serial.chkSeriale.Checked AndAlso serial.cmbPort.SelectedIndex = 0 AndAlso main.connectType = 0))
        Assert.True(Eval(Function() serial.cmbPort.Enabled AndAlso serial.btnSearch.Enabled AndAlso serial.chkRete.Enabled))

        ' The hidden debug group (a double click on the picture) hands its line settings to the open.
        Run(Sub()
                serial.tbCommunication.SelectedTab = serial.tbpCOM
                serial.grpDebug.Visible = True
                serial.cmbSpeed.SelectedItem = "9600"
                serial.rbE.Checked = True
                serial.cmbPort.SelectedIndex = 1
                serial.chkSeriale.Checked = True
            End Sub)
        Assert.Equal({9600, CInt(IO.Ports.Parity.Even)}, Eval(Function() {main.BRALANOR232.BaudRate, CInt(main.BRALANOR232.Parity)}))
        Assert.True(WaitUntil(Function() Not serial.chkSeriale.Checked AndAlso main.connectType = 0))
        Run(Sub()
                serial.cmbSpeed.SelectedItem = "4800"
                serial.rbO.Checked = True
                serial.grpDebug.Visible = False
                main.BRALANOR232.BaudRate = 4800
                main.BRALANOR232.Parity = IO.Ports.Parity.Odd
            End Sub)
    End Sub

    ''' <summary>The card reader on a USB port numbered from 10 up opens on that port.</summary>
    <Fact>
    Public Sub TheCardReaderOnAPortFromTenUpOpensOnThatPort()
        Dim serial As VALLATO.frmSerial = main.serial
        Environment.SetEnvironmentVariable("LIBSCRALB_PORT", "COM12")
        Try
            Run(Sub() serial.tbCommunication.SelectedTab = serial.tbpALB)
            Click(serial.btnSearchALB)
            Assert.Equal("COM12 (USB)", Eval(Function() serial.cmbPortALB.Items(1).ToString()))
            Run(Sub()
                    serial.cmbPortALB.SelectedIndex = 1
                    serial.chkSerialeALB.Checked = True
                End Sub)
            Assert.True(WaitUntil(Function() Not serial.cmbPortALB.Enabled), "the card reader's port did not open")
        Finally
            DisconnectCardReader()
            Environment.SetEnvironmentVariable("LIBSCRALB_PORT", Nothing)
            Click(serial.btnSearchALB)
            Run(Sub() serial.tbCommunication.SelectedTab = serial.tbpLAN)
        End Try
    End Sub

    ''' <summary>The IoT tab links over WebSocket; an address out of range is refused as on the LAN tab.</summary>
    <Fact>
    Public Sub ConnectsOverWebSocketFromTheIotTabAfterTheServiceLogin()
        Dim serial As VALLATO.frmSerial = main.serial
        ServiceLogin()
        Using gw As New Gateway()
            Run(Sub()
                    serial.tbCommunication.SelectedTab = serial.tpbIOT
                    serial.txtIPAddressIOT.Text = "127.0.0.256"
                    serial.txtIPportIOT.Text = "14001"
                    serial.chkReteIOT.Checked = True
                End Sub)
            Assert.False(Eval(Function() serial.chkReteIOT.Checked))
            Assert.Equal(0, CInt(Eval(Function() main.connectType)))

            Run(Sub()
                    serial.txtIPAddressIOT.Text = "127.0.0.1"
                    serial.chkReteIOT.Checked = True
                End Sub)
            Assert.Equal(3, CInt(Eval(Function() main.connectType)))
            Assert.Equal("Connesso al server 127.0.0.1", Eval(Function() serial.lblReteIOT.Text))
            Assert.False(Eval(Function() serial.chkRete.Enabled OrElse serial.chkSeriale.Enabled OrElse serial.txtIPAddressIOT.Enabled))
            Assert.True(WaitUntil(Function() gw.Output.Contains("<- ABR|STM")), gw.Output)

            Run(Sub() serial.chkReteIOT.Checked = False)
            Assert.Equal(0, CInt(Eval(Function() main.connectType)))
            Assert.True(Eval(Function() serial.chkRete.Enabled AndAlso serial.chkSeriale.Enabled AndAlso serial.txtIPAddressIOT.Enabled))
            Assert.True(WaitUntil(Function() main.StripLabel3.Text = LanguageText(191)))
            Run(Sub() serial.tbCommunication.SelectedTab = serial.tbpLAN)
        End Using
    End Sub

    ''' <summary>A wrong password unlocks nothing, "AveAlb" card writing, "AveTools" every service feature.</summary>
    <Fact>
    Public Sub TheServiceLoginUnlocksWhatEachPasswordAllows()
        ' Back to the state the start leaves (designers and frmMainMDI_Load): other tests log in too.
        Run(Sub()
                main.LoggedAveUser = False
                main.LoggedAlblUser = False
                main.serial.GroupBox2.Visible = False
                main.serial.lblReteIOT.Visible = False
                main.AveToolsToolStripMenuItem.Visible = False
                main.cardWizard.btnWriteCard.Enabled = False
                main.fwUpgrade.chkFirmwareUpgradeUnsafeModeAbil.Visible = False
                main.fwUpgrade.cboHWRev.Visible = False
                main.serial.tbCommunication.SelectedTab = main.serial.tpbIOT
                main.fwUpgrade.Show()
            End Sub)
        Dim unlocked = Function() {main.LoggedAveUser, main.LoggedAlblUser, main.serial.GroupBox2.Visible, main.AveToolsToolStripMenuItem.Available,
                                   main.cardWizard.btnWriteCard.Enabled, main.fwUpgrade.chkFirmwareUpgradeUnsafeModeAbil.Visible, main.fwUpgrade.cboHWRev.Visible}

        LogIn("avetools")
        Assert.Equal({False, False, False, False, False, False, False}, Eval(unlocked))
        LogIn("AveAlb")
        Assert.Equal({False, True, False, False, True, False, False}, Eval(unlocked))
        Dim consoleShown As Boolean = CBool(Eval(Function() main.bConsoleVisible))
        LogIn("AveTools")
        Assert.Equal({True, True, True, True, True, True, True}, Eval(unlocked))
        Assert.True(Eval(Function() main.serial.lblReteIOT.Visible))
        Assert.NotEqual(IntPtr.Zero, Eval(Function() main.hWndConsole))
        Assert.Equal(Not consoleShown, CBool(Eval(Function() main.bConsoleVisible)))
        Run(Sub()
                main.fwUpgrade.Hide()
                main.serial.tbCommunication.SelectedTab = main.serial.tbpLAN
            End Sub)
    End Sub

    ''' <summary>The language menu: the choice is stored in InitConf row 1, the texts change, and a restart reads it back.</summary>
    <Fact>
    Public Sub TheLanguageChoiceChangesTheTextsAndSurvivesARestart()
        CloseProgrammingPanel()
        Run(Sub() main.EngMnu.PerformClick())
        Assert.Equal("2", StoredLanguage())
        Assert.Equal("Reposition", Eval(Function() main.RiposizionaMnu.Text))

        ' A restart: the start reads InitConf and sets the texts from it.
        Run(Sub()
                main.iLanguage = 0
                main.InitConfTableAdapter.Fill(main.AveBusDataSet.InitConf)
                For Each startStep As String In {"loadConfParams", "loadDbLanguage", "useConfParams", "setControlText"}
                    GetType(VALLATO.frmMainMDI).GetMethod(startStep, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(main, Nothing)
                Next
            End Sub)
        Assert.Equal(2, Eval(Function() main.iLanguage))
        Assert.True(Eval(Function() main.EngMnu.Checked AndAlso Not main.ItaMnu.Checked))
        Assert.Equal("Reposition", Eval(Function() main.RiposizionaMnu.Text))

        Run(Sub() main.ItaMnu.PerformClick())
        Assert.Equal("1", StoredLanguage())
        Assert.Equal("Riposiziona", Eval(Function() main.RiposizionaMnu.Text))
        ' Each change fills the option lists anew, not twice: 13 overload steps, 16 DALI fade times.
        Assert.Equal({13, 16}, Eval(Function() {main.details.cmbEcoOverload.Items.Count, main.DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Count}))
    End Sub

    Private Function StoredLanguage() As String
        Return CStr(Scalar("SELECT Parametro FROM InitConf WHERE ID = 1"))
    End Function

    ''' <summary>The About box shows the versions of the program, the database and the libraries, and the number of devices.</summary>
    <Fact>
    Public Sub TheAboutBoxShowsTheVersionsAndTheNumberOfDevices()
        Run(Sub() main.InformazioniMnu.PerformClick())
        Dim about As VALLATO.frmAbout = main.about
        Assert.True(Eval(Function() about.Visible))
        Assert.Equal(LanguageText(144) & " " & GetType(VALLATO.frmMainMDI).Assembly.GetName().Version.ToString(), Eval(Function() about.lblVersion.Text))
        Assert.Equal(LanguageText(331) & " 1.0", Eval(Function() about.lblVersionDB.Text))
        Dim garnoBex As String = FileVersionInfo.GetVersionInfo(Path.Combine(TheProgram.Folder, "GarnoBex.dll")).FileVersion
        Assert.False(String.IsNullOrEmpty(garnoBex))
        Assert.Equal("GarnoBex: " & garnoBex, Eval(Function() about.lblDllGarnoBex.Text))
        Assert.Equal("LibScralb Version: " & LibScralb.ScralbSerialManager.getVersion(), Eval(Function() about.lblDllScralb.Text))
        Assert.Equal(LanguageText(204) & " " & Eval(Function() main.modules.dgwPanels.Rows.Count), Eval(Function() about.lblNrOfDevices.Text))
        Click(about.btnCloseW)
        Assert.False(Eval(Function() about.Visible))
    End Sub

    ''' <summary>The menu strip's search selects the first device whose code holds the text, in any case.</summary>
    <Fact>
    Public Sub TheSearchSelectsTheFirstMatchingDeviceInTheCatalogue()
        Dim modules As VALLATO.frmModules = main.modules
        CloseProgrammingPanel()
        ' The box is laid out as wide as the designer drew it, so it can be typed into.
        Assert.Equal(100, Eval(Function() main.tbxSearchDevice.Width))
        ' After the service login, with the LAN box ticked, the box and every item stand whole on the strip.
        ServiceLogin()
        Using gw As New Gateway()
            ConnectLan()
            Assert.Empty(Eval(Function() main.Mnu.Items.Cast(Of ToolStripItem)().Where(Function(item) item.Placement <> ToolStripItemPlacement.Main OrElse
                item.Width < item.GetPreferredSize(Size.Empty).Width OrElse item.Bounds.Right > main.Mnu.DisplayRectangle.Right).Select(Function(item) item.Name).ToArray()))
            DisconnectLan()
        End Using
        Run(Sub()
                main.tbxSearchDevice.Text = "44xab-le"
                main.tsrCercaDispositivi.PerformClick()
            End Sub)
        Assert.Equal("44xAB-LE", Eval(Function() modules.dgwPanels.CurrentRow.Cells("CodiceAve").FormattedValue.ToString()))
        Assert.Equal("44xAB-LE", Eval(Function() main.details.lblDispositivo.Text))

        Run(Sub()
                main.tbxSearchDevice.Text = "no such device"
                main.tsrCercaDispositivi.PerformClick()
            End Sub)
        Assert.Equal("44xAB-LE", Eval(Function() modules.dgwPanels.CurrentRow.Cells("CodiceAve").FormattedValue.ToString()))

        ' An empty search selects the first row, as at the start.
        Run(Sub()
                main.tbxSearchDevice.Text = ""
                main.tsrCercaDispositivi.PerformClick()
            End Sub)
        Assert.Equal(0, Eval(Function() modules.dgwPanels.CurrentRow.Index))
    End Sub

    ''' <summary>Riposiziona puts every window back where the start placed it.</summary>
    <Fact>
    Public Sub RepositionPutsTheWindowsBackAtTheirStartPositions()
        Dim windows As Form() = Eval(Function() New Form() {main.serial, main.modules, main.details, main.messages, main.discover, main.password})
        Dim starts As Point() = Eval(Function() New Point() {main.serpos, main.modpos, main.detpos, main.msgpos, main.dispos, main.passwordPos})
        Run(Sub()
                For Each window As Form In windows
                    window.Location = New Point(window.Left + 37, window.Top + 23)
                Next
                main.RiposizionaMnu.PerformClick()
            End Sub)
        Assert.Equal(starts, Eval(Function() windows.Select(Function(w) w.Location).ToArray()))
    End Sub

End Class
