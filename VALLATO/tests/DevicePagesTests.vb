Imports System.IO

''' <summary>
''' The device pages that frmModules opens for the device just read. Each test reads a device
''' of the bus stand-in the way a user does (go-program by its UID from the advanced functions, or
''' "Cerca Modulo" for the device in programming mode, which shows it in the programming panel and
''' the details panel), opens its page with the catalogue's button and reads, changes and programs it.
''' </summary>
Public Class DevicePagesTests

    <Fact>
    Public Sub ThermostatOptionsAreReadChangedProgrammedAndTheClockSet()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmThermoIotOptionsPage = main.thermoIotOptionsPage
        Using gw As New Gateway()
            Try
                ' &H1A02 is the UID read through the advanced functions; "003D" is the UABC the
                ' details panel must show once the device is read.
                ReadDevice(&H1A02, "003D")
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                ' Opening the page reads the options from the device. The wait ends when the read
                ' value "UTC-9" is shown and the result label is empty, meaning no error text.
                Assert.True(WaitUntil(Function() page.cmbThermoIotOptionsPageUTC.Text = "UTC-9" And page.lblThermoIotOptionsPageProgResult.Text = ""))
                ' "Set", "<" and ">" keep the grey face of their visual style, not the page's black.
                Assert.All({page.btnThermoIotOptionsPageSetDateTime, page.btnThermoFirstPage, page.btnThermoSecondPage}, Sub(b) Assert.Equal(SystemColors.Control, Eval(Function() b.BackColor)))

                Run(Sub()
                        ' SelectedValue 13 is what later reads back as "UTC1" after reopening.
                        page.cmbThermoIotOptionsPageUTC.SelectedValue = 13
                        page.cmbThermoIotOptionsPageLocalLanguage.SelectedIndex = 1
                    End Sub)
                Click(page.btnThermoIotOptionsPageCommand)
                ' The page hides itself when the device acknowledges the options; if it stays
                ' visible, the wait fails with this message.
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the options")

                ' Reopening reads the device again, so the values checked can only come from what
                ' was programmed.
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                Assert.True(WaitUntil(Function() page.cmbThermoIotOptionsPageUTC.Text = "UTC1" And page.cmbThermoIotOptionsPageLocalLanguage.SelectedIndex = 1))

                Run(Sub()
                        page.cmbThermoIotOptionsPageSetHour.SelectedIndex = 18
                        page.cmbThermoIotOptionsPageSetMinute.SelectedIndex = 45
                    End Sub)
                Click(page.btnThermoIotOptionsPageSetDateTime)
                ' The result label is checked at once, while the frame on the gateway is only
                ' waited for.
                Assert.Equal("< TIME SET OK >", Eval(Function() page.lblThermoIotOptionsPageProgResult.Text))
                Assert.True(WaitUntil(Function() gw.Output.Contains("<- ABM|080E320160101845")), "the clock frame did not reach the thermostat")
            Finally
                ' Runs even when an assertion fails: it hides the pages and disconnects so the
                ' next test starts from the catalogue's first row.
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CardReaderOptionsAreReadAndProgrammed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmReaderOptionsPage = main.readerOptionsPage
        Using gw As New Gateway()
            Try
                ' The same UID and UABC as the other card reader tests.
                ReadDevice(&H1A07, "002A")
                ' The same entry button as the thermostat's opens the reader's options page here:
                ' which page opens follows the device just read.
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                Assert.True(WaitUntil(Function() page.Visible And page.lblRaederOptionsPageProgResult.Text = ""))
                ' Relay 1's card-presence action reads as 0 before any change.
                Assert.Equal(0, Eval(Function() CInt(page.cmbCardPresenceRel1.SelectedValue)))
                ' The remote-command lists name the address of the reader's parameter 2 (read 0: the reader's own alarms).
                Assert.Equal("ALM OFF (0x91)", Eval(Function() page.cmbCardPresenceRemCom1.GetItemText(page.cmbCardPresenceRemCom1.Items(1))))

                ' Value 2 is programmed and must read back after reopening.
                Run(Sub() page.cmbCardPresenceRel1.SelectedValue = 2)
                Click(page.btnReaderOptionsPageCommand)
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the options")

                ' Changing the panel's parameter 2 renames the remote commands. With 7, item 2 of
                ' the list reads "ON (0x07)", the value written in hex.
                Run(Sub() main.modules.cmbParam2Ch1.SelectedValue = 7)
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                Assert.True(WaitUntil(Function() page.lblRaederOptionsPageProgResult.Text = "" AndAlso CInt(page.cmbCardPresenceRel1.SelectedValue) = 2))
                Assert.Equal("ON (0x07)", Eval(Function() page.cmbCardPresenceRemCom1.GetItemText(page.cmbCardPresenceRemCom1.Items(2))))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    ' The reader holds a relay 1 delay on card presence with no relay 1 action; Reset clears it too.
    <Fact>
    Public Sub CardReaderOptionsResetClearsARelay1DelayTheReaderHolds()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmReaderOptionsPage = main.readerOptionsPage
        ' The Gateway's device list is rewritten line by line. Only the line starting with
        ' "name=Lettore " has "page.HI=00" replaced by "page.HI=80"; every other line passes
        ' unchanged, so the reader starts out holding the relay 1 delay.
        Using gw As New Gateway(DevicesChanged("reader-delay", Function(line) If(line.StartsWith("name=Lettore "), line.Replace("page.HI=00", "page.HI=80"), line)))
            Try
                ReadDevice(&H1A07, "002A")
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                ' The checked box shows the delay was read from the device.
                Assert.True(WaitUntil(Function() page.lblRaederOptionsPageProgResult.Text = "" AndAlso page.ckbDelayCartaPresenteRel1.Checked))

                ' Reset, then Command, so the cleared options are what gets programmed.
                Click(page.btnReaderOptionsPageResetMatrix)
                Click(page.btnReaderOptionsPageCommand)
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the options")

                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                Assert.True(WaitUntil(Function() page.lblRaederOptionsPageProgResult.Text = ""))
                ' Read back from the device, the delay is gone.
                Assert.False(Eval(Function() page.ckbDelayCartaPresenteRel1.Checked))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CardReaderAccessDataAreReadAndWritten()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmDataAcccesConf = main.dataAccessConfPage
        Using gw As New Gateway()
            Try
                ReadDevice(&H1A07, "002A")
                Click(main.modules.btnDataAccesConfigEntry)
                ' The wait ends when the plant code shows "1234". By then the room number and
                ' client code checked next are already in place.
                Assert.True(WaitUntil(Function() page.txbPlantCode.Text = "1234"))
                Assert.Equal("3", Eval(Function() page.txbRoomNumber.Text))
                Assert.Equal("506", Eval(Function() page.lblActualClientCode.Text))

                Run(Sub()
                        page.txbPlantCode.Text = "ABCD"
                        page.txbRoomNumber.Text = "7"
                    End Sub)
                ' Writes the plant code and room number typed above.
                Click(page.btnWriteCardReaderAccesData)
                Assert.True(WaitUntil(Function() page.lblDataAcceConf.Text = "< PROG OK >"))
                ' The room number stays as typed after the write.
                Assert.Equal("7", Eval(Function() page.txbRoomNumber.Text))

                Run(Sub()
                        ' rdbClientData switches the page to client data before the new code is
                        ' typed.
                        page.rdbClientData.PerformClick()
                        page.txbNewClientCode.Text = "42"
                    End Sub)
                Click(page.btnReadCardReaderSetClientCode)
                ' The current client code label shows the new code once the write succeeds.
                Assert.True(WaitUntil(Function() page.lblActualClientCode.Text = "42" And page.lblDataAcceConf.Text = "< PROG OK >"))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AvebusStatisticsAreReadAndReset()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmAvebusStatisticsPage = main.avebusStatisticsPage
        Using gw As New Gateway()
            Try
                ReadDevice(&H1A07, "002A")
                Click(main.modules.btnAvebusStatisticsPageEntry)
                ' "-" is the label's text until a read fills it.
                Assert.True(WaitUntil(Function() page.LabelPar1.Text <> "-"))
                ' A first read shows both counters at 1 or more.
                Assert.True(Eval(Function() CInt(page.LabelPar1.Text) >= 1 And CInt(page.LabelPar2.Text) >= 1))
                ' The counters are drawn white on the page's black, as the page was designed.
                Assert.Equal({Color.White, Color.Black}, Eval(Function() {page.LabelPar1.ForeColor, page.BackColor}))

                ' With ResetCounters checked, the same request button resets the counters.
                Run(Sub() page.ResetCounters.Checked = True)
                Click(page.btnAvebusStatisticsDataReq)
                ' The button is enabled again once the request is done.
                Assert.True(WaitUntil(Function() page.btnAvebusStatisticsDataReq.Enabled And page.lblAvebusStatisticsResult.Text = ""))
                ' Unchecked again, so the next click only reads.
                Run(Sub() page.ResetCounters.Checked = False)
                Click(page.btnAvebusStatisticsDataReq)
                ' The read right after the reset gives 1 and 0, not the earlier counts.
                Assert.True(WaitUntil(Function() page.LabelPar1.Text = "1" And page.LabelPar2.Text = "0"), "the counters were not reset")
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LoadManagerLoadsAreReadAndProgrammed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frm53ECO11W = main.iotEconomizer
        Using gw As New Gateway()
            Try
                ReadDevice(&H1A0B, "0033")
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                ' Opening the page makes the program send the loads request, which is checked in
                ' the gateway's output.
                Assert.True(WaitUntil(Function() page.Visible And gw.Output.Contains("-> abm|1|781801B10850440000")))
                ' The command button is enabled once the loads are read and no error is shown.
                Assert.True(WaitUntil(Function() page.lblEconomizerProgResult.Text = "" And page.btn53ECO11WCommand.Enabled), "the loads were not read")

                Run(Sub()
                        ' SelectedValue &H21 and &H22 read back later as the texts "21" and "22".
                        page.cmb53ECO11WAdr1.SelectedValue = &H21
                        page.cmb53ECO11WAdr2.SelectedValue = &H22
                        page.cmb53ECO11WPow1.SelectedIndex = 25
                    End Sub)
                Click(page.btn53ECO11WCommand)
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the loads")
                ' The programming frame, compared as the gateway logged it.
                Assert.Contains("<- ABM|7818B101805043000000331900", gw.Output)

                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                ' Values read back from the device after reopening.
                Assert.True(WaitUntil(Function() page.cmb53ECO11WAdr1.Text = "21" And page.cmb53ECO11WAdr2.Text = "22"))

                ' The read button asks the device once.
                Assert.True(WaitUntil(Function() page.btn53ECO11WInfoDataReq.Enabled), "the loads were not read again")
                ' Counts each request before the click, so only what the click adds is checked.
                Dim asked As Integer = TimesTaken(gw, "ABM|780CB101804C5200000033F791")
                Dim askedPower As Integer = TimesTaken(gw, "ABM|780CB10180505200000033F795")
                Click(page.btn53ECO11WInfoDataReq)
                CheckLink(gw)
                ' Exactly one more of the first request: the button must not ask twice.
                Assert.Equal(asked + 1, TimesTaken(gw, "ABM|780CB101804C5200000033F791"))
                ' The second request only has to appear again, and the button has to come back
                ' enabled.
                Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|780CB10180505200000033F795") > askedPower And page.btn53ECO11WInfoDataReq.Enabled), "the loads were not read by the button")
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PresenceSensorLoadsAreReadProgrammedAndItsMeasuresShown()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmAB001RPL = main.Ab001rplLoads
        Dim measures As VALLATO.frmAB001RPL_meas = main.Ab001rplDebug
        ' The Gateway starts with the "SensorePresenza" device in programming mode, which is what
        ' Cerca Modulo looks for.
        Using gw As New Gateway(InProgrammingMode("SensorePresenza"))
            Try
                ReadDeviceInProgrammingMode("0049")
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                ' Opening the page reads the loads; address 2 reads "22".
                Assert.True(WaitUntil(Function() page.cmbABP001RPAdr2.Text = "22" And page.btnABP001RPCommand.Enabled))

                ' Index 130 reads back as "30%" after programming.
                Run(Sub() page.cmbABP001RPOffset2.SelectedIndex = 130)
                Click(page.btnABP001RPCommand)
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the loads")

                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                Assert.True(WaitUntil(Function() page.cmbABP001RPOffset2.Text = "30%" And page.btnABP001RPCommand.Enabled))

                ' The luxmeter opens the measures at the sensor's address; the calibration makes it
                ' report them.
                UserClick(page.PictureBox2)
                ' Checked without a wait: the click opens the measures window at once with the
                ' sensor's address, 13 and 1.
                Assert.True(Eval(Function() measures.Visible And measures.addH1.Value = 13 And measures.addL1.Value = 1))
                Click(page.btnAB001RPLSecondPage)
                Click(page.btnSensorCalibrationCommand)
                ' Starting the calibration makes the sensor report brightness 310, shown both in
                ' the measures window and on the page.
                Assert.True(WaitUntil(Function() measures.lblBrightnessRowValueVal.Text = "310" And page.rowValue.Text = "310"))
                Assert.Equal("600", Eval(Function() measures.lblBrightnessMaxValueVal.Text))
                ' Compared with the program's own language text, so the test does not depend on
                ' the language chosen.
                Assert.Equal(Eval(Function() main.getLanguageText(981, 255)), Eval(Function() measures.lblAct5StatusVal.Text))

                ' The minimum's ack copies the reading and the value typed into the result boxes, on the window's thread.
                Dim ui As System.Threading.Thread = Eval(Function() System.Threading.Thread.CurrentThread)
                Dim offThread As Boolean = False
                ' Or keeps the flag true once any change has come from another thread.
                Dim watch As EventHandler = Sub() offThread = offThread Or System.Threading.Thread.CurrentThread IsNot ui
                Run(Sub()
                        ' Added inside Run so the handler is attached on the window's thread
                        ' before the value is typed.
                        AddHandler page.calibMinCopy.TextChanged, watch
                        page.calibValue.Text = "300"
                    End Sub)
                ' The second click of the same command sends the minimum with the typed value.
                Click(page.btnSensorCalibrationCommand)
                Assert.True(WaitUntil(Function() page.calibMinCopy.Text = "300" And page.rowMinCopy.Text = "310" And page.btnSensorCalibrationCommand.Enabled))
                ' Removed before the assertion so the handler does not stay on the page for later
                ' tests.
                Run(Sub() RemoveHandler page.calibMinCopy.TextChanged, watch)
                Assert.False(offThread, "the calibration thread wrote the page's boxes")

                Click(page.btnAB001RPLFirstPage)
                ' Going back to the first page stops the calibration, as seen in the gateway's
                ' output.
                Assert.True(WaitUntil(Function() gw.Output.Contains("-> abm|1|780D01D10A434F41")), "the calibration was not stopped")
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ACalibrationTheSensorDoesNotAnswerLeavesNoThreadBehindAndStartsAgain()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmAB001RPL = main.Ab001rplLoads
        Using gw As New Gateway()
            Try
                ' The catalogue row of the presence sensor, opened without reading a device: nothing answers.
                ConnectLan()
                OpenCatalogueRow("0049")
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                ' 15000 ms, because the second page is enabled only after the unanswered requests
                ' time out.
                Assert.True(WaitUntil(Function() page.btnAB001RPLSecondPage.Enabled, 15000))
                Click(page.btnAB001RPLSecondPage)
                ' Starts a calibration that nothing answers.
                Click(page.btnSensorCalibrationCommand)

                ' Opening the page again returns the wizard to its start; its waiting thread ends, not spins.
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                ' Process CPU time and wall clock are sampled together before the wait.
                Dim cpu As TimeSpan = Process.GetCurrentProcess().TotalProcessorTime
                Dim started As Date = Now
                Assert.True(WaitUntil(Function() page.btnAB001RPLSecondPage.Enabled, 15000))
                ' Worked: a 10 s wait allows under 5 s of CPU, while a thread spinning on a core
                ' would use about the whole 10 s.
                Assert.True((Process.GetCurrentProcess().TotalProcessorTime - cpu).TotalSeconds < (Now - started).TotalSeconds / 2, "a calibration thread spins")
                Assert.True(Eval(Function() page.btnAB001RPLSecondPage.Visible And page.btnABP001RPPageExit.Visible), "the loads are not shown again")

                ' After the start's timeout the command starts the calibration again.
                Click(page.btnAB001RPLSecondPage)
                Click(page.btnSensorCalibrationCommand)
                ' The start times out: the button is enabled again and the label reports it.
                Assert.True(WaitUntil(Function() page.btnSensorCalibrationCommand.Enabled And page.lblABP001RPProgResult.Text = "< PRG TIMEOUT >", 15000))
                Click(page.btnSensorCalibrationCommand)
                ' Right after the click, the command is disabled and the error label hidden.
                Assert.False(Eval(Function() page.btnSensorCalibrationCommand.Enabled Or page.lblErrorValue.Visible))
                ' 3 counts every start of the calibration so far: the one before the reopen, the
                ' one that timed out, and this one.
                Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|780D0101A043535400000049F665") = 3), "the calibration did not start again")
                Assert.True(WaitUntil(Function() page.btnSensorCalibrationCommand.Enabled, 15000), "the second start did not time out")
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShutterParametersOf442TCWAreShownAndProgrammed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frm442TCW = main.iotTouchShutter
        Using gw As New Gateway()
            Try
                ReadDevice(&H1A0A, "0035")
                Click(main.modules.btn442TCShutterParam)
                ' The values read with the device are on the page at once, with no wait: 30 and
                ' 80.
                Assert.True(Eval(Function() page.Visible And page.tbOpenTime442TCW.Value = 30 And page.tbShutterStepOffTime442TCW.Value = 80))

                Run(Sub()
                        page.tbOpenTime442TCW.Value = 45
                        ' Hidden by hand: the value is programmed through the panel's Program
                        ' button, not by a command on the page.
                        page.Hide()
                    End Sub)
                Click(main.modules.btnProgram)
                Assert.Equal("< DATA PRG OK >", Eval(Function() main.modules.lblEsitoPrg.Text))

                ' Set back to 30 before the new read, so a 45 afterwards can only come from the
                ' device.
                Run(Sub() page.tbOpenTime442TCW.Value = 30)
                ReadDevice(&H1A0A, "0035")
                Click(main.modules.btn442TCShutterParam)
                Assert.Equal(45, Eval(Function() page.tbOpenTime442TCW.Value))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RoutinesAreReadAndProgrammed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmRoutine = main.routine
        Using gw As New Gateway()
            Try
                ReadDevice(&H1A0A, "0035")
                Click(main.modules.btnRoutinePageEntry)
                ' The page reads the routines on opening; an empty result label means no error.
                Assert.True(WaitUntil(Function() page.Visible And page.lblRoutineProgResult.Text = ""))

                Run(Sub() page.cmbRoutineMapElement1.SelectedIndex = 2)
                Click(page.btnRoutineCommand)
                Assert.True(WaitUntil(Function() Not page.Visible), "no acknowledge of the routines")

                Click(main.modules.btnRoutinePageEntry)
                ' Reopening reads the routines again, and the request in the gateway's output
                ' shows it was sent.
                Assert.True(WaitUntil(Function() page.lblRoutineProgResult.Text = "" And gw.Output.Contains("-> abm|1|781D01A10A52440000003500020000")))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DuplicateLoadAddressesAndAZeroCalibrationValueAreRefused()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Using gw As New Gateway(InProgrammingMode("SensorePresenza"))
            Try
                Dim sensor As VALLATO.frmAB001RPL = main.Ab001rplLoads
                ReadDeviceInProgrammingMode("0049")
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                Assert.True(WaitUntil(Function() sensor.btnABP001RPCommand.Enabled))
                Click(sensor.btnAB001RPLSecondPage)
                Click(sensor.btnSensorCalibrationCommand)
                ' After the first click the value box appears and the command is enabled again.
                Assert.True(WaitUntil(Function() sensor.btnSensorCalibrationCommand.Enabled And sensor.calibValue.Visible))
                Run(Sub() sensor.calibValue.Text = "0")
                Click(sensor.btnSensorCalibrationCommand)
                ' The zero is refused with the program's language text, and no minimum frame is
                ' sent.
                Assert.Equal(Eval(Function() main.getLanguageText(1043, 255)), Eval(Function() sensor.lblErrorValue.Text))
                Assert.DoesNotContain("<- ABM|780FD101A0434D4E", gw.Output)
                ' Leaving the second page stops the calibration, as in the measures test.
                Click(sensor.btnAB001RPLFirstPage)
                Assert.True(WaitUntil(Function() gw.Output.Contains("-> abm|1|780D01D10A434F41")), "the calibration was not stopped")

                Dim loads As VALLATO.frm53ECO11W = main.iotEconomizer
                ' The load manager is read next in the same session; ReadDevice first closes the
                ' panel opened for the sensor.
                ReadDevice(&H1A0B, "0033")
                Click(main.modules.btn53Eco11WLoadSettingsPageEntry)
                Assert.True(WaitUntil(Function() gw.Output.Contains("-> abm|1|781801B10850440000")))
                Assert.True(WaitUntil(Function() loads.lblEconomizerProgResult.Text = "" And loads.btn53ECO11WCommand.Enabled), "the loads were not read")
                Run(Sub()
                        loads.cmb53ECO11WAdr1.SelectedValue = &H21
                        ' Adr1 and Adr3 both get &H21, a duplicate address.
                        loads.cmb53ECO11WAdr3.SelectedValue = &H21
                    End Sub)
                Click(loads.btn53ECO11WCommand)
                Assert.Equal(Eval(Function() main.getLanguageText(626, 255)), Eval(Function() loads.lblErrorIndirizziDoppi.Text))
                ' The refusal sends no programming frame.
                Assert.DoesNotContain("<- ABM|781AB101804C43", gw.Output)
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub APageOfADeviceNotOnTheBusReportsTheTimeout()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmThermoIotOptionsPage = main.thermoIotOptionsPage
        Using gw As New Gateway()
            Try
                ' The catalogue row of the IoT-like thermostat, opened without reading a device.
                ConnectLan()
                ' The "003D" catalogue row, opened with no device read.
                OpenCatalogueRow("003D")
                ' loadMode stays 0 for a row opened this way, while a Cerca Modulo read sets it to
                ' 1, which ReadDeviceInProgrammingMode waits for.
                Assert.Equal(0, Eval(Function() main.modules.loadMode))
                Click(main.modules.btnThermoIotPageOptionsPageEntry)
                ' Nothing answers, so the page's request times out.
                Assert.True(WaitUntil(Function() page.lblThermoIotOptionsPageProgResult.Text = "< REQ TIMEOUT >"))
                ' The command is left enabled so the user can try again.
                Assert.True(Eval(Function() page.btnThermoIotOptionsPageCommand.Enabled))
            Finally
                CloseAndDisconnect()
            End Try
        End Using
    End Sub

#Region "What a user does around the pages"
    ''' <summary>
    ''' Connects to the stand-in from the LAN tab, closes the programming panel, then puts
    ''' the device in programming mode by its UID (advanced functions, "Programmazione da UID") and
    ''' waits until the programming panel and the details panel show it.
    ''' </summary>
    Private Shared Sub ReadDevice(ByVal uid As Integer, ByVal uabc As String)
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ConnectLan()
        ' Closing the panel first means the wait below passes only when this read opens it again,
        ' not because a panel was left open from before.
        Run(Sub() If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick())
        GoProgram(OpenAdvancedFunctions(), uid, 1)
        ' Both must hold: the expected UABC in the details panel and the programming panel shown.
        Assert.True(WaitUntil(Function() main.details.lblUABC.Text = uabc And main.modules.grpProgrammazione.Visible), "device " & uabc & " not read")
    End Sub

    ''' <summary>
    ''' A device without UID is read as its programming button makes it: its catalogue row, then
    ''' "Cerca Modulo" with the device in programming mode.
    ''' </summary>
    Private Shared Sub ReadDeviceInProgrammingMode(ByVal uabc As String)
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ConnectLan()
        ReadTheDeviceInProgrammingMode(uabc)
        ' loadMode 1 marks a device read by Cerca Modulo, unlike the 0 of a catalogue row opened
        ' without a read.
        Assert.True(WaitUntil(Function() main.details.lblUABC.Text = uabc And main.modules.loadMode = 1), "device " & uabc & " not read")
    End Sub

    ''' <summary>
    ''' Hides the pages, closes the advanced functions and the programming panel, disconnects and
    ''' selects the first row of the catalogue, as at the start.
    ''' </summary>
    Private Shared Sub CloseAndDisconnect()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                ' Every page these tests open, so none stays visible into the next test.
                For Each page As Form In New Form() {main.thermoIotOptionsPage, main.readerOptionsPage, main.dataAccessConfPage, main.avebusStatisticsPage,
                                                     main.iotEconomizer, main.Ab001rplLoads, main.Ab001rplDebug, main.iotTouchShutter, main.routine}
                    page.Hide()
                Next
                ' advancedFunctions may be Nothing, and the check skips the close then.
                If main.advancedFunctions IsNot Nothing Then main.advancedFunctions.btnCloseAdv.PerformClick()
            End Sub)
        DisconnectLan()
        ' Selecting the first catalogue row after disconnecting leaves the panel as at the start.
        Run(Sub() main.modules.dgwPanels.CurrentCell = main.modules.dgwPanels.Rows(0).Cells(0))
    End Sub

#End Region

End Class
