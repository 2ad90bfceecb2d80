Imports System.IO

''' <summary>
''' The EasyConfig integration, the advanced functions, the IoT devices manager and the IoT-like
''' firmware upgrade, run from the program's menus and buttons against the bus stand-in.
''' </summary>
Public Class IotAndUidTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so both address settings are set again before
        ' every test, once the program is started.
        TheProgram.Main()
        ' Mono reads My.Settings from the config file of the entry assembly, which the test host has
        ' not: the fixed addresses point at the stand-in here, as VALLATO.exe.config does for a run.
        VALLATO.My.MySettings.Default("IotLikeApAddress") = "127.0.0.1"
        VALLATO.My.MySettings.Default("UdpSearchAddress") = "127.0.0.1"
    End Sub

    ''' <summary>The IoT device list as shown: index, mesh, kind, name, MAC, UABC, UID, firmware.</summary>
    Private Shared Function IotRows(ByVal iot As VALLATO.frmIotDevManager) As String()
        ' Cells are read by column name, and their FormattedValue is joined with single spaces, so
        ' each row compares as one string such as 3 N Dimmer DimmerN A0B1C2D3E403 003C 2B02 16.
        Dim columns As String() = {"colIndex", "colMesh", "colDevice", "colName", "colMac", "colUabc", "colUid", "colFwver"}
        Return Eval(Function() iot.dgvtIotDevList.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", columns.Select(Function(c) CStr(r.Cells(c).FormattedValue)))).ToArray())
    End Function

#Region "Advanced functions"
    <Fact>
    Public Sub AdvancedFunctionsSearchGoProgramModifyAndResetDevicesByUid()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Dim adv As VALLATO.frmAdvancedFunctions = OpenAdvancedFunctions()
            Try
                ' UID search of every device, information: a row for each device with a UID.
                Play(adv)
                ' Rows are joined with line feeds so that Contains finds a whole row. Each row
                ' holds UID, UABC, revision, sub-device, type name cut or padded to 14 characters,
                ' then address: 442ABT4R2-2R V1 shows as 442ABT4R2-2R V.
                Dim found As String = String.Join(vbLf, Rows(adv.lstAdvMsg))
                Assert.Contains("| 1A01| 0424 |  023  |    2    |442ABT4R2-2R V | 21   |", found)
                Assert.Contains("| 1A0A| 0035 |  033  |    1    |442TCW 3M     | A1   |", found)
                Assert.Contains("TOTAL DEVICES FOUND 6", found)

                ' One UID, information and blink on.
                Run(Sub()
                        ' Modality 1 narrows the search to the single UID in numCmd3, 1A0A.
                        ' Command index 3 adds the blink, which the gateway logs for that device.
                        adv.lvwModalityTyp.SelectedIndex = 1
                        adv.numCmd3.Value = &H1A0A
                        adv.lvwDeviceSearchCommand.SelectedIndex = 3
                    End Sub)
                Play(adv)
                Assert.Contains("TOTAL DEVICES FOUND 1", Rows(adv.lstAdvMsg))
                Assert.Contains("UID 1A0A] blinking on", gw.Output)

                ' Program by UID, with the sub-device the search shows: the device's parameters come.
                GoProgram(adv, &H1A01, 2)
                Assert.EndsWith(LanguageText(513), Rows(adv.lstAdvMsg).Single())
                Assert.Equal("1A01", Eval(Function() main.details.txbUid.Text))

                ' A double-click on the row of another device found programs that device by UID.
                Run(Sub() adv.lvwFunctionType.SelectedIndex = 0)
                Play(adv)
                Run(Sub()
                        adv.lstAdvMsg.Items.Cast(Of ListViewItem)().First(Function(r) r.Text.Contains("| 1A0A|")).Selected = True
                        Raise(adv.lstAdvMsg, "OnDoubleClick", EventArgs.Empty)
                    End Sub)
                Assert.True(WaitUntil(Function() Rows(adv.lstAdvMsg).Last().EndsWith(LanguageText(513))))
                Assert.Equal("1A0A", Eval(Function() main.details.txbUid.Text))

                ' Modify the UID 1A01 of the device 0424 into 1B01.
                Run(Sub()
                        ' Function 2, modify: numCmd1 takes the new UID 1B01, numCmd2 the current
                        ' UID 1A01, and numCmd3 the device code 0424. Text 511 alone reports the
                        ' result.
                        adv.lvwFunctionType.SelectedIndex = 2
                        adv.numCmd1.Value = &H1B01
                        adv.numCmd2.Value = &H1A01
                        adv.numCmd3.Value = &H424
                    End Sub)
                Play(adv)
                Assert.EndsWith(LanguageText(511), Rows(adv.lstAdvMsg).Single())

                ' Reset that device under its new UID, UID included.
                Run(Sub()
                        ' Function 3, reset: numCmd1 is the device's UID, now 1B01, and numCmd2 is
                        ' its code 0424. chkResetUid includes the UID in the reset. The gateway's
                        ' log still names the device by its listed UID 1A01.
                        adv.lvwFunctionType.SelectedIndex = 3
                        adv.numCmd1.Value = &H1B01
                        adv.numCmd2.Value = &H424
                        adv.chkResetUid.Checked = True
                    End Sub)
                Play(adv)
                Assert.EndsWith(LanguageText(514), Rows(adv.lstAdvMsg).Single())
                Assert.Contains("Attuatore [addr 21 family 3 UABC 0424 UID 1A01] reset", gw.Output)
            Finally
                ' Closing the window and the link sits in Finally, so a failed step leaves neither
                ' open for the next test.
                Run(Sub() adv.btnCloseAdv.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedFunctionsSayWhenNoDeviceAnswers()
        Using gw As New Gateway()
            ConnectLan()
            Dim adv As VALLATO.frmAdvancedFunctions = OpenAdvancedFunctions()
            Try
                ' No device has UID 7777, so programming it ends with text 510 as the only row.
                GoProgram(adv, &H7777, 1)
                Assert.EndsWith(LanguageText(510), Rows(adv.lstAdvMsg).Single())
            Finally
                Run(Sub() adv.btnCloseAdv.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub

    ''' <summary>A device whose code the catalogue has not is listed and counted, with "--" as its code.</summary>
    <Fact>
    Public Sub AdvancedFunctionsListADeviceOfACodeNotInTheCatalogue()
        ' Only the line with uabc=0035, the 442TCW of UID 1A0A, changes to 0FFF. Its row keeps its
        ' place with -- padded to 14 characters as the type, and the total stays 6.
        Using gw As New Gateway(DevicesChanged("unknown-code", Function(line) line.Replace("uabc=0035", "uabc=0FFF")))
            ConnectLan()
            Dim adv As VALLATO.frmAdvancedFunctions = OpenAdvancedFunctions()
            Try
                Play(adv)
                Dim found As String = String.Join(vbLf, Rows(adv.lstAdvMsg))
                Assert.Contains("| 1A0A| 0FFF |  033  |    1    |--            | A1   |", found)
                Assert.Contains("TOTAL DEVICES FOUND 6", found)
            Finally
                Run(Sub() adv.btnCloseAdv.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub
#End Region

#Region "EasyConfig integration"
    Private Shared Function OpenEasyConfig() As VALLATO.frmProgSemplificata
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.ProgrammazioneSemplificataToolStripMenuItem.PerformClick())
        Return Eval(Function() main.progSemplificata)
    End Function

    <Fact>
    Public Sub EasyConfigProgramsThePlantOfTheSupervisorByUidAndSavesTheLog()
        Using gw As New Gateway()
            ConnectLan()
            Dim ps As VALLATO.frmProgSemplificata = OpenEasyConfig()
            Try
                ' The supervisor button shows here, with a link open; the offline test below finds
                ' it hidden.
                Assert.True(Eval(Function() ps.btnLoadFromSupervisor.Visible))
                Click(ps.btnLoadFromSupervisor)
                ' Loading sends one HTTP GET to the gateway's supervisor page, and each device it
                ' returns is listed by UID.
                Assert.Contains("http <- GET /_easyconfig/getJSON.php?command=getVALLATOItems4", gw.Output)
                Assert.Contains("UID= 0x1A01", Rows(ps.lvwtMsgCheck))
                Assert.Contains("UID= 0x1A0A", Rows(ps.lvwtMsgCheck))

                Click(ps.btnGoFilter)
                ' The filter selects both devices, which are then programmed by UID; the gateway
                ' logs each one's programming data.
                Assert.Equal(2, Eval(Function() ps.lvwtDevSelect.Items.Cast(Of ListViewItem)().Count(Function(i) i.Checked)))
                Click(ps.btnGoProgramPage)
                Click(ps.btnPrgStart)
                ' Programming ends with its OK button, which leads to the report.
                Assert.True(WaitUntil(Function() ps.btnRight.Visible AndAlso ps.btnRight.Text = "OK", 30000))
                Assert.Contains("UID 1A01] programmed: 0202042501260201010001", gw.Output)
                Assert.Contains("UID 1A0A] programmed: 020111A501A601000000000000000000000000000000", gw.Output)

                ' The report page, then its log saved as a text file.
                Click(ps.btnRight)
                Assert.True(WaitUntil(Function() ps.pnlReportProgSemplif.Visible And ps.btnSaveLog.Enabled))
                Assert.Equal(Color.Black, Eval(Function() ps.lblProgSemplifSubTitleReport.BackColor))
                ' Only a path is needed here: the save writes the file, which is awaited before it
                ' is read and compared line for line with the report rows.
                Dim logFile As String = TempFile("programming-log.txt", Nothing)
                Post(Sub() ps.btnSaveLog.PerformClick())
                AnswerFileDialog(logFile)
                Assert.True(WaitUntil(Function() File.Exists(logFile)))
                Assert.Equal(Rows(ps.lvwPrgSemplifReport), File.ReadAllLines(logFile))
                ' The logged frame is the 0424 program frame sent to actuator 21, written as
                ' spaced hex bytes with a trailing space.
                Assert.Contains("68 14 21 01 30 99 04 24 02 02 04 25 01 26 02 01 01 00 01 EE FA ", File.ReadAllText(logFile))
                Click(ps.btnEndPrgSemplif)
            Finally
                Run(Sub() ps.Close())
                DisconnectLan()
            End Try
            ' Closed, EasyConfig leaves the catalogue its own size, so its buttons stay on it.
            Assert.Equal(New Size(930, 345), Eval(Function() TheProgram.Main().modules.Size))
        End Using
    End Sub

    ''' <summary>
    ''' EasyConfig from a file, offline: the supervisor is not offered, each frame is checked and only the
    ''' valid ones can be programmed; an empty or a non-JSON file is refused.
    ''' </summary>
    <Fact>
    Public Sub EasyConfigChecksTheFramesOfAPlantFile()
        ' No ConnectLan in this test, so the supervisor button is hidden and everything comes from
        ' files.
        Dim ps As VALLATO.frmProgSemplificata = OpenEasyConfig()
        Try
            Assert.False(Eval(Function() ps.btnLoadFromSupervisor.Visible))
            ' Three entries: Luci is valid, Corto's frame stops after ten bytes, and Fuori has UID
            ' FFFF. The last two are marked red, and only Luci reaches the device selection.
            Dim plant As String = TempFile("plant.json", Text.Encoding.UTF8.GetBytes(
                "[{""aveBusDeviceName"": ""Luci"", ""aveBusProgramMessage"": ""68140001309904240202042501260201010001EED9"", ""aveBusDeviceUid"": ""1A01""}," &
                " {""aveBusDeviceName"": ""Corto"", ""aveBusProgramMessage"": ""68140001309904240202"", ""aveBusDeviceUid"": ""1A02""}," &
                " {""aveBusDeviceName"": ""Fuori"", ""aveBusProgramMessage"": ""68140001309904240202042501260201010001EED9"", ""aveBusDeviceUid"": ""FFFF""}]"))
            Post(Sub() ps.btnLoadPrgFile.PerformClick())
            AnswerFileDialog(plant)
            Assert.True(WaitUntil(Function() ps.btnGoFilter.Visible))
            ' The first check row quotes the file's name.
            Assert.Contains("""plant""", Rows(ps.lvwtMsgCheck)(0))
            Assert.Equal(2, Eval(Function() ps.lvwtMsgCheck.Items.Cast(Of ListViewItem)().Count(Function(i) i.ForeColor = Color.Red)))
            Click(ps.btnGoFilter)
            Assert.Equal({"Luci"}, Eval(Function() ps.lvwtDevSelect.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray()))
            ' A frame too short to hold its device code is refused alone, not the whole file.
            Post(Sub() ps.btnLoadPrgFile.PerformClick())
            ' Sette's frame, 68 06 00 01 30 99 04, is seven bytes and ends before the code 04 24.
            ' Only its row is red, and the filter button still appears.
            AnswerFileDialog(TempFile("short.json", Text.Encoding.UTF8.GetBytes("[{""aveBusDeviceName"": ""Sette"", ""aveBusProgramMessage"": ""68060001309904""}]")))
            Assert.True(WaitUntil(Function() ps.btnGoFilter.Visible))
            Assert.Equal(1, Eval(Function() ps.lvwtMsgCheck.Items.Cast(Of ListViewItem)().Count(Function(i) i.ForeColor = Color.Red)))

            ' Language code 1 selects the Italian texts of the two refusals. Each refusal replaces
            ' the whole check list with a single row.
            Dim italian As Boolean = Eval(Function() TheProgram.Main().iLanguage = 1)
            Post(Sub() ps.btnLoadPrgFile.PerformClick())
            ' A zero-byte file and a bare hex string that is not JSON are refused with different
            ' messages.
            AnswerFileDialog(TempFile("empty.json", New Byte() {}))
            Assert.True(WaitUntil(Function() Rows(ps.lvwtMsgCheck).SequenceEqual({If(italian, "File vuoto", "File empty")})))
            Post(Sub() ps.btnLoadPrgFile.PerformClick())
            AnswerFileDialog(TempFile("notjson.json", Text.Encoding.UTF8.GetBytes("68140001309904240202042501260201010001EED9")))
            Assert.True(WaitUntil(Function() Rows(ps.lvwtMsgCheck).SequenceEqual({If(italian, "Formato file non corretto", "File format is wrong")})))
        Finally
            Run(Sub() ps.Close())
        End Try
    End Sub

    ''' <summary>
    ''' UID assignment from a plant file: the program asks for the device's program button, which is
    ''' pressed, writes the file's UID 1C01 into that device and takes its result; the UID discovery
    ''' then finds the device under that UID, and its list is saved.
    ''' </summary>
    <Fact>
    Public Sub EasyConfigAssignsAUidThenDiscoversTheDevicesByUidAndSavesTheList()
        Using gw As New Gateway()
            ' This test logs in as service before connecting, unlike the programming tests above.
            ServiceLogin()
            ConnectLan()
            Dim ps As VALLATO.frmProgSemplificata = OpenEasyConfig()
            Try
                Post(Sub() ps.btnLoadPrgFile.PerformClick())
                AnswerFileDialog(TempFile("plant-uid.json", Text.Encoding.UTF8.GetBytes(
                    "[{""aveBusDeviceName"": ""Luci"", ""aveBusProgramMessage"": ""68140001309904240202042501260201010001EED9"", ""aveBusDeviceUid"": ""1C01""}]")))
                Assert.True(WaitUntil(Function() ps.btnGoFilter.Visible))
                Click(ps.btnGoFilter)
                Click(ps.btnGoProgramPage)
                ' UID start waits for the device's program button: once MessageWaiting is true,
                ' gw.Press presses it on the gateway's Attuatore.
                Click(ps.btnPrgUidStart)
                Assert.True(WaitUntil(Function() ps.MessageWaiting))
                gw.Press("Attuatore")
                Assert.True(WaitUntil(Function() ps.btnRight.Visible AndAlso ps.btnRight.Text = "OK", 30000))
                ' A details row must carry both CT=0X20 and the assigned 0x1C01.
                Assert.Contains(Rows(ps.lvwPrgSemplifDetails), Function(r) r.Contains("(CT=0X20)") And r.Contains(" 0x1C01"))
                Click(ps.btnRight)
                Assert.True(WaitUntil(Function() ps.pnlReportProgSemplif.Visible And ps.btnEndPrgSemplif.Enabled))
                Click(ps.btnEndPrgSemplif)
                Assert.True(WaitUntil(Function() ps.btnLoadPrgFile.Enabled))

                ' The UID discovery lists seven rows. The actuator answers under 1C01 with code
                ' 0424, and 1A0B, code 0033, is among the others.
                Click(ps.btnDeviceDiscoveryStart)
                Assert.True(WaitUntil(Function() ps.btnSaveLogDeviceDiscovery.Visible, 20000))
                ' The list's Save button stands inside the page that shows it.
                Assert.True(Eval(Function() ps.pnlPrgSemplif.RectangleToScreen(ps.pnlPrgSemplif.ClientRectangle).Contains(ps.btnSaveLogDeviceDiscovery.RectangleToScreen(ps.btnSaveLogDeviceDiscovery.ClientRectangle))))
                Dim found As String() = Rows(ps.lvwDeviceDiscovery)
                Assert.Equal(7, found.Length)
                Assert.Contains(found, Function(r) r.Contains(" DEVICE N 0001 UID VALUE: 0x1C01 UABC VALUE: 0424 MESSAGE: 68 0D 01 21 03 42 1C 01 04 24 "))
                Assert.Contains(found, Function(r) r.Contains(" UID VALUE: 0x1A0B UABC VALUE: 0033 "))

                Dim listFile As String = TempFile("discovery.txt", Nothing)
                Post(Sub() ps.btnSaveLogDeviceDiscovery.PerformClick())
                AnswerFileDialog(listFile)
                Assert.True(WaitUntil(Function() File.Exists(listFile)))
                ' The saved file holds the discovery list's rows, line for line.
                Assert.Equal(found, File.ReadAllLines(listFile))
            Finally
                Run(Sub() ps.Close())
                DisconnectLan()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' In English, EasyConfig programs a plant file of one device by its UID (the stand-in's
    ''' 442ABT4R2-2R frame, sub-device 1) up to the prompt given (its two lines), after the OK of an
    ''' error first when asked; its Retry sends GO PROGRAM again, and that pass reaches "after".
    ''' </summary>
    Private Shared Sub RetryInEnglish(ByVal uid As String, ByVal prompt As String, ByVal after As String, Optional ByVal errorFirst As Boolean = False)
        ' The programming panel is closed and English chosen before connecting, because the
        ' prompts and button texts compared below are English. Italian is chosen again in Finally.
        CloseProgrammingPanel()
        Run(Sub() TheProgram.Main().EngMnu.PerformClick())
        ConnectLan()
        Dim ps As VALLATO.frmProgSemplificata = OpenEasyConfig()
        Try
            Post(Sub() ps.btnLoadPrgFile.PerformClick())
            AnswerFileDialog(TempFile("plant-" & uid & ".json", Text.Encoding.UTF8.GetBytes(
                "[{""aveBusDeviceName"": ""Luci"", ""aveBusProgramMessage"": ""68140001309904240202042501260201010001EED9"", ""aveBusDeviceUid"": """ & uid & """}]")))
            Assert.True(WaitUntil(Function() ps.btnGoFilter.Visible))
            Click(ps.btnGoFilter)
            Click(ps.btnGoProgramPage)
            Click(ps.btnPrgStart)
            ' With errorFirst, the OK of the first error is clicked before the prompt is awaited.
            If errorFirst Then
                Assert.True(WaitUntil(Function() ps.btnRight.Visible AndAlso ps.btnRight.Text = "OK"))
                Click(ps.btnRight)
            End If
            ' The prompt is the top and bottom texts joined with nothing between, as the prompt
            ' argument spells it.
            Assert.True(WaitUntil(Function() ps.txtPrgGuidataTop.Text & ps.txtPrgGuidataBottom.Text = prompt, 20000))
            Assert.True(WaitUntil(Function() ps.btnLeft.Visible AndAlso ps.btnLeft.Text = "Retry"), "no Retry button")
            Click(ps.btnLeft)
            ' Two GO PROGRAM rows (CT=0X43) show that Retry sent it a second time, and the top
            ' text must then begin with after.
            Assert.True(WaitUntil(Function() Rows(ps.lvwPrgSemplifDetails).Count(Function(r) r.Contains("GO PROGRAM frame (CT=0X43)")) = 2 _
                                      AndAlso ps.txtPrgGuidataTop.Text.StartsWith(after)))
        Finally
            Run(Sub() ps.Close())
            DisconnectLan()
            Run(Sub() TheProgram.Main().ItaMnu.PerformClick())
        End Try
    End Sub

    <Fact>
    Public Sub EasyConfigInEnglishRetriesWhenTheStoredDataDoNotCome()
        Using gw As New Gateway()
            ' UID 7777 belongs to no device, so the stored data never come.
            RetryInEnglish("7777", "TimeOut error! STORED DATA frame not received by device", "Request stored data")
        End Using
    End Sub

    ''' <summary>A device answering as 8412, which the program takes for 0424, does not acknowledge the 0424 frame.</summary>
    <Fact>
    Public Sub EasyConfigInEnglishRetriesWhenTheAcknowledgeDoesNotCome()
        Using gw As New Gateway(DevicesChanged("uabc-8412", Function(line) line.Replace("uabc=0424", "uabc=8412")))
            RetryInEnglish("1A01", "TimeOut error! Acknowledge frame not received by device", "Sending to device PROGRAM DATA")
        End Using
    End Sub

    ''' <summary>Another device under the file's UID: its error, then the question whether to retry.</summary>
    <Fact>
    Public Sub EasyConfigInEnglishRetriesAfterTheStoredDataOfAnotherDevice()
        Using gw As New Gateway(DevicesChanged("uabc-0425", Function(line) line.Replace("uabc=0424", "uabc=0425")))
            ' With errorFirst, the 0425 device's stored data first bring an error, confirmed with
            ' OK, before the retry question.
            RetryInEnglish("1A01", "Retry devices programming?", "Error! Device type", True)
        End Using
    End Sub
#End Region

#Region "IoT devices manager"
    Private Shared Function OpenIotManager() As VALLATO.frmIotDevManager
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ServiceLogin()
        ' The IoT configurator menu item must be available after the service login before it is
        ' clicked.
        Assert.True(Eval(Function() main.IotMeshConfiguratorToolStripMenuItem.Available))
        Run(Sub() main.IotMeshConfiguratorToolStripMenuItem.PerformClick())
        Return main.iotNet
    End Function

    ''' <summary>Start: the list comes, one record at a time, until the gateway says it is finished.</summary>
    Private Shared Function IotList(ByVal iot As VALLATO.frmIotDevManager) As String()
        ' btnFwUpgrade becomes visible only after the last record, so it marks the end of the
        ' list.
        Click(iot.btnGetIotList)
        Assert.True(WaitUntil(Function() iot.btnFwUpgrade.Visible, 15000))
        Return IotRows(iot)
    End Function

    <Fact>
    Public Sub IotManagerListsTheIotDevicesOverTcpAndWebSocket()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Using gw As New Gateway()
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                Dim expected As String() = {"1 AP Thermo TermostatoIoT A0B1C2D3E401 003D 1A02 5",
                                            "2 RN Relay RelayRN A0B1C2D3E402 002E 2B01 16",
                                            "3 N Dimmer DimmerN A0B1C2D3E403 003C 2B02 16"}
                ' The same three devices are expected first over the LAN link and then over the
                ' WebSocket link.
                ConnectLan()
                Assert.Equal(expected, IotList(iot))
                DisconnectLan()

                Run(Sub()
                        ' Tab 3 with the IoT address, and chkReteIOT ticked, switch the connection
                        ' type to 3. The output then holds a ws- client asking IOT|DL.
                        main.serial.tbCommunication.SelectedIndex = 3
                        main.serial.txtIPAddressIOT.Text = "127.0.0.1"
                        main.serial.chkReteIOT.Checked = True
                    End Sub)
                Assert.Equal(3, Eval(Function() main.connectType))
                Assert.Equal(expected, IotList(iot))
                Assert.Matches("ws-\w+ <- IOT\|DL", gw.Output)
            Finally
                ' Finally unticks the IoT link before disconnecting and closing the manager.
                Run(Sub() main.serial.chkReteIOT.Checked = False)
                DisconnectLan()
                Click(iot.btnIotPgClose)
            End Try
        End Using
    End Sub

    ''' <summary>Picks an image file for the devices selected.</summary>
    Private Shared Sub ChooseImage(ByVal iot As VALLATO.frmIotDevManager, ByVal file As String)
        Post(Sub() iot.btnIotChooseFwFile.PerformClick())
        AnswerFileDialog(file)
        Assert.True(WaitUntil(Function() iot.txbFwFileName.Text.EndsWith(Path.GetFileName(file))))
    End Sub

    ''' <summary>Selects the IoT devices of these UABCs, in this order, and opens the upgrade panel.</summary>
    Private Shared Sub SelectIotDevices(ByVal iot As VALLATO.frmIotDevManager, ByVal ParamArray uabcs As String())
        Run(Sub()
                iot.dgvtIotDevList.ClearSelection()
                For Each uabc As String In uabcs
                    ' Single fails when no row, or more than one row, has that UABC.
                    ' ClearSelection first leaves only the given devices selected.
                    iot.dgvtIotDevList.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("colUabc").Value) = uabc).Selected = True
                Next
            End Sub)
        Click(iot.btnFwUpgrade)
        Assert.True(Eval(Function() iot.pnlIotDevProg.Visible))
    End Sub

    <Fact>
    Public Sub IotManagerUpgradesTheFirmwareOfADevice()
        Using gw As New Gateway()
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                ConnectLan()
                IotList(iot)
                SelectIotDevices(iot, "003C")

                ' An image for another kind of device is refused.
                ChooseImage(iot, TempFile("FW_TAP.bin", New Byte(99) {}))
                Assert.Equal("FW not compatible with some devices selected", Eval(Function() iot.lblFwInfo.Text))
                Assert.False(Eval(Function() iot.btnIotFwUpgrade.Visible))

                ' FW_DIM holds 2000 bytes counting 0 to 255 over and over; the gateway confirms
                ' receiving all 2000.
                ChooseImage(iot, TempFile("FW_DIM.bin", Enumerable.Range(0, 2000).Select(Function(i) CByte(i And 255)).ToArray()))
                Click(iot.btnIotFwUpgrade)
                Assert.True(WaitUntil(Function() iot.lblFwStatus.Text = "Programming done successfully", 30000))
                Assert.Contains("DimmerN [IoT A0B1C2D3E403 UABC 003C] image of 2000 bytes, firmware 11", gw.Output)
                Assert.True(WaitUntil(Function() iot.btnIotDevProgExit.Visible))
                Assert.True(WaitUntil(Function() gw.Output.Contains("IOT|DR|A0B1C2D3E403")))

                ' Leaving the panel reads the list again: the new firmware version.
                Click(iot.btnIotDevProgExit)
                Assert.True(WaitUntil(Function() iot.btnFwUpgrade.Visible AndAlso iot.dgvtIotDevList.Rows.Count = 3, 15000))
                ' The dimmer's firmware column reads 17 after the upgrade, against 16 before.
                Assert.Equal("3 N Dimmer DimmerN A0B1C2D3E403 003C 2B02 17", IotRows(iot)(2))
            Finally
                Click(iot.btnIotPgClose)
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IotManagerReportsAnUpgradeTheDeviceRefuses()
        Using gw As New Gateway()
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                ConnectLan()
                IotList(iot)
                SelectIotDevices(iot, "003C")
                ' With an empty image the gateway answers OTA_START with ERROR, which the program
                ' reports as an OTA start timeout.
                ChooseImage(iot, TempFile("EMPTY_DIM.bin", New Byte() {}))
                Click(iot.btnIotFwUpgrade)
                Assert.True(WaitUntil(Function() iot.lblFwStatus.Text = "Error: OTA Start OK Time Out", 20000))
                Assert.Contains("ota|A0B1C2D3E403|OTA_START|ERROR", gw.Output)
                Assert.True(WaitUntil(Function() iot.btnIotDevProgExit.Visible))
                Click(iot.btnIotDevProgExit)
            Finally
                Click(iot.btnIotPgClose)
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IotManagerFindsTheRootNodeOverUdp()
        Using gw As New Gateway()
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                Click(iot.btnRNSearch)
                ' The root node answers the UDP search with its IP, MAC and name, and the box's
                ' text is compared as it closes.
                Assert.Equal("IP: 127.0.0.1 - MAC: A0B1C2D3E402 - Name: RelayRN" & vbCrLf, CloseMessageBox())
                ' From the setting's local port, on the address the program takes for the machine's own.
                ' The stand-in's output comes through a pipe, a moment after its answer.
                Assert.True(WaitUntil(Function() Text.RegularExpressions.Regex.IsMatch(gw.Output, "udp <- ALL from [0-9.]+:3000")), gw.Output)
            Finally
                Click(iot.btnIotPgClose)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IotManagerRefusesAnImageNameWithoutUnderscoreForAnEconomizer()
        ' The node is an Eco 1 here.
        Using gw As New Gateway(DevicesChanged("iot-eco", Function(line) line.Replace("uabc=003C", "uabc=0033")))
            ' uabc 0033 replaces 003C here, making the selected node an economizer. ECO1.bin has
            ' no underscore and is refused.
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                ConnectLan()
                IotList(iot)
                SelectIotDevices(iot, "0033")
                ChooseImage(iot, TempFile("ECO1.bin", New Byte(99) {}))
                Assert.True(WaitUntil(Function() iot.lblFwInfo.Text = "FW not compatible with some devices selected"))
                Assert.False(Eval(Function() iot.btnIotFwUpgrade.Visible))
            Finally
                Click(iot.btnIotPgClose)
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IotManagerOffersTheDemoImageOnlyWhenEverySelectedDeviceIsASwitch()
        ' The root node is a switch here.
        Using gw As New Gateway(DevicesChanged("iot-switch", Function(line) line.Replace("uabc=002E", "uabc=002F")))
            Dim iot As VALLATO.frmIotDevManager = OpenIotManager()
            Try
                ConnectLan()
                IotList(iot)
                SelectIotDevices(iot, "002F")
                ' FW_DEMO is accepted for the switch alone, with its demo warning and the upgrade
                ' button shown. With the dimmer selected too, it is refused.
                ChooseImage(iot, TempFile("FW_DEMO.bin", New Byte(99) {}))
                Assert.Equal("Attention FW for demo board!!", Eval(Function() iot.lblFwInfo.Text))
                Assert.True(Eval(Function() iot.lblFwInfo.Visible And iot.btnIotFwUpgrade.Visible))
                Click(iot.btnIotDevProgExit)

                ' The dimmer, which the demo image does not suit, and the switch.
                SelectIotDevices(iot, "003C", "002F")
                ChooseImage(iot, TempFile("FW_DEMO.bin", New Byte(99) {}))
                Assert.Equal("FW not compatible with some devices selected", Eval(Function() iot.lblFwInfo.Text))
                Assert.False(Eval(Function() iot.btnIotFwUpgrade.Visible))
            Finally
                Click(iot.btnIotPgClose)
                DisconnectLan()
            End Try
        End Using
    End Sub
#End Region

#Region "IoT-like firmware upgrade"
    ''' <summary>The IoT thermostat (UID 1A02) programmed by UID, so that the catalogue holds it.</summary>
    Private Shared Sub ReadTheIotThermostat()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim adv As VALLATO.frmAdvancedFunctions = OpenAdvancedFunctions()
        ' Programming 1A02 as sub-device 1 loads the IoT thermostat, code 003D, whose module page
        ' then offers the firmware upgrade.
        GoProgram(adv, &H1A02, 1)
        Run(Sub() adv.btnCloseAdv.PerformClick())
        Assert.Equal("003D", Eval(Function() main.details.lblUABC.Text))
        Assert.True(Eval(Function() main.modules.btnFwUpgradePageEntry.Visible))
    End Sub

    <Fact>
    Public Sub IotLikeUpgradeJoinsTheAccessPointAndListsItsIotDevices()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Using gw As New Gateway()
            Try
                ConnectLan()
                ReadTheIotThermostat()
                Click(main.modules.btnFwUpgradePageEntry)
                Assert.True(Eval(Function() main.fwUpgradeIotLike.Visible))
                Click(main.fwUpgradeIotLike.btnIotLikeVersionPageContinue)

                Assert.Equal(VALLATO.My.MySettings.Default.IotLikeApAddress, Eval(Function() main.serial.txtIPAddress.Text))
                Assert.True(Eval(Function() main.serial.chkRete.Checked And main.iotNet.Visible And Not main.fwUpgradeIotLike.Visible))
                Assert.True(WaitUntil(Function() main.iotNet.btnFwUpgrade.Visible, 15000))
                Assert.Equal(3, IotRows(main.iotNet).Length)
                ' (?s) lets . cross lines: ABR|SPM on one TCP link, then a new TCP connection,
                ' then the list request IOT|DL, in that order.
                Assert.Matches("(?s)tcp\d+ <- ABR\|SPM.*tcp\d+ connected.*<- IOT\|DL", gw.Output)
            Finally
                Click(main.iotNet.btnIotPgClose)
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IotLikeUpgradeSaysWhenTheAccessPointIsNotReached()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            ' The gateway is disposed when the Using ends, before Continue. So the access point
            ' can't be reached: the message shows, the LAN link is unticked and the manager stays
            ' hidden.
            ReadTheIotThermostat()
        End Using
        Click(main.modules.btnFwUpgradePageEntry)
        Click(main.fwUpgradeIotLike.btnIotLikeVersionPageContinue)
        Assert.True(Eval(Function() main.fwUpgradeIotLike.lblIotLikeVersionTxt.Visible And Not main.serial.chkRete.Checked And Not main.iotNet.Visible))
        Click(main.fwUpgradeIotLike.btnFwUplgradeIotLikeVersionDevProgExit)
    End Sub
#End Region

End Class
