Imports System.IO

''' <summary>
''' The device tools of Funzioni Avanzate: frame composer, frame sequencer, actuator test,
''' 53AB-ECO economizer and 53ABAN02 analog interface, run from their menu items against the bus
''' stand-in (default devices.txt: actuator 21, 53AB-ECO 61, 53ABAN02 channels 71 and 72).
''' </summary>
Public Class FrameToolsTests

    ' The 53AB-ECO temperature request and the ON / OFF commands of address 21, with their checksums.
    Private Const EcoTemperatures As String = "780C61018002FFFFFFFFFFFB6D"
    ''' <summary>
    ''' LightOn and LightOff differ only in their sixth byte, 01 against 03, and in the checksum.
    ''' Each is 8 bytes with the length byte 07, so the length counts every byte but the first,
    ''' checksum included: EcoTemperatures has 13 bytes and length 0C.
    ''' </summary>
    Private Const LightOn As String = "400721014E01FABD"
    Private Const LightOff As String = "400721014E03FABF"

    <Fact>
    Public Sub TheComposerSendsItsFrameOnceAndContinuouslyAndTheAnswerShowsInTheSniffer()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim c As VALLATO.frmCommands = main.commands
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.FrameCircolantiMnu.PerformClick()
                    main.CompositoreFrameMnu.PerformClick()
                    ' In field mode the frame is built from the boxes in this order: type 78, the
                    ' length, destination address 61, sender address 01, then one byte joining
                    ' destination nibble 8 and sender nibble 0 as 80, then the data. The length is
                    ' 0C: 11 bytes plus two checksum bytes, less the first.
                    c.optCampi.Checked = True
                    c.txtTyp.Text = "78"
                    c.txtDest.Text = "8"
                    c.txtDestAdd.Text = "61"
                    c.txtSend.Text = "0"
                    c.txtSendAdd.Text = "01"
                    c.txtData.Text = "02 FF FF FF FF FF"
                End Sub)
            Assert.Equal("78 0C 61 01 80 02 FF FF FF FF FF", Eval(Function() c.txtFrame.Text))
            Assert.True(WaitUntil(Function() c.btnPlay.Enabled))

            ' Counts the sniffer rows that begin with the economizer's answer to the temperature
            ' request. The count before the click is kept, so rows already in the sniffer list
            ' can't make the wait pass early.
            Dim answers As Func(Of Integer) = Function() main.messages.lstMsgV.Items.Cast(Of ListViewItem)().Count(Function(i) i.Text.StartsWith("B8 0B 01 61 08 83 00 D7 08 00"))
            Dim before As Integer = Eval(answers)
            Click(c.btnPlay)
            Assert.True(WaitUntil(Function() answers() = before + 1), "no answer in the sniffer")
            ' A single send shows no message box, and the gateway takes exactly one copy of the
            ' request, with its checksum FB 6D appended.
            Assert.Null(ShownMessage())
            Assert.Equal(1, TimesTaken(gw, "ABM|" & EcoTemperatures))

            ' The first click on continuous starts repeated sending, awaited until at least four
            ' copies arrive. The second click stops it, and bSequenceStart must then be False.
            Click(c.btnPlayCont)
            Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|" & EcoTemperatures) >= 4), "not sent continuously")
            Click(c.btnPlayCont)
            Assert.False(Eval(Function() c.bSequenceStart))
            CheckLink(gw)
            ' The count after stopping is the baseline: closing the composer and the sniffer must
            ' add no copies, which the comparison after the next link check shows.
            Dim count As Integer = TimesTaken(gw, "ABM|" & EcoTemperatures)

            Run(Sub()
                    c.Close()
                    main.messages.Close()
                End Sub)
            CheckLink(gw)
            Assert.Equal(count, TimesTaken(gw, "ABM|" & EcoTemperatures))
            DisconnectLan()
        End Using
    End Sub

    <Fact>
    Public Sub TheComposerAddsTheBusChecksumAndRefusesAFrameThatIsNotHexBytes()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim c As VALLATO.frmCommands = main.commands
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.CompositoreFrameMnu.PerformClick()
                    c.optCampi.Checked = True
                    c.txtTyp.Text = "68"
                    c.txtDest.Text = "F"
                    c.txtDestAdd.Text = "FF"
                    c.txtSend.Text = "0"
                    c.txtSendAdd.Text = "00"
                    c.txtData.Text = "89"
                End Sub)
            ' With type 68, destination F/FF, sender 0/00 and data 89, the frame is 68, length, FF
            ' 00 F0 89 and two checksum bytes. That makes eight bytes, so the length shown is 07.
            ' The label shows the checksum that goes on the frame.
            Assert.Equal("07", Eval(Function() c.txtLen.Text))
            Assert.Equal("CRC: FC EC", Eval(Function() c.lblCRC.Text))

            Run(Sub()
                    ' In string mode the typed bytes are taken as they stand, length byte
                    ' included, and only the checksum is computed from them: here FC 53.
                    c.optStringa.Checked = True
                    c.txtFrame.Text = "18 06 F0 01 40"
                End Sub)
            Assert.Equal("CRC: FC 53", Eval(Function() c.lblCRC.Text))

            ' Half a byte: a warning, nothing sent, no continuous sending.
            Run(Sub() c.txtFrame.Text = "18 06 F")
            ' A lone trailing nibble gives no checksum, shown as --.
            Assert.Equal("CRC: --", Eval(Function() c.lblCRC.Text))
            Assert.True(WaitUntil(Function() c.btnPlay.Enabled))
            Click(c.btnPlay)
            ' Play and continuous both answer the half-byte frame with the program's text 113.
            ' Each box is closed before the next click, and continuous sending does not start.
            Assert.Equal(main.getLanguageText(113), ShownMessage())
            Run(Sub() main.newMessageBoxClose())
            Click(c.btnPlayCont)
            Assert.Equal(main.getLanguageText(113), ShownMessage())
            Run(Sub() main.newMessageBoxClose())
            Assert.False(Eval(Function() c.bSequenceStart))
            CheckLink(gw)
            ' No frame reached the gateway at all, because Play and continuous were clicked only
            ' with the invalid frame.
            Assert.DoesNotContain("<- ABM|", gw.Output)

            Run(Sub()
                    c.optCampi.Checked = True
                    c.Close()
                End Sub)
            DisconnectLan()
        End Using
    End Sub

    <Fact>
    Public Sub TheSequencerSendsItsFramesInOrderOnceAndContinuously()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim s As VALLATO.frmSequencer = main.sequencer
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.SequenziatoreFrameMnu.PerformClick()
                    ' The sequencer is the main window's own form, so its list is cleared before
                    ' the three frames are added. The frames are typed without a checksum, and 300
                    ' is the interval set on the timer.
                    s.btnClear.PerformClick()
                    s.numTimeInterval.Value = 300
                    s.txtMsg.Text = "40 07 21 01 4E 01"
                    s.btnAdd.PerformClick()
                    s.txtMsg.Text = "78 0C 61 01 80 02 FF FF FF FF FF"
                    s.btnAdd.PerformClick()
                    s.txtMsg.Text = "40 07 21 01 4E 03"
                    s.btnAdd.PerformClick()
                End Sub)

            Click(s.btnPlay)
            ' Waiting for the last frame, OFF, and then for the timer to stop shows that one pass
            ' through the three frames is complete.
            Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|" & LightOff) = 1), "the sequence was not sent")
            Assert.True(WaitUntil(Function() Not s.tmrSequencer.Enabled), "the sequence did not end")
            CheckLink(gw)
            Dim output As String = gw.Output
            ' Positions in the gateway's output give the send order: ON, then the temperature
            ' request, then OFF.
            Assert.True(output.IndexOf(LightOn) < output.IndexOf(EcoTemperatures) And output.IndexOf(EcoTemperatures) < output.IndexOf(LightOff))
            ' The actuator behind the gateway logs its channel state, so the OFF frame reached the
            ' device and not only the bus.
            Assert.Contains("channel 1: OFF", output)
            Assert.Equal(1, TimesTaken(gw, "ABM|" & LightOn))

            ' Continuous play repeats the whole sequence: three or more OFF frames mean it started
            ' over at least twice. The second click turns the timer off.
            Click(s.btnPlayCont)
            Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|" & LightOff) >= 3), "the sequence did not start again")
            Click(s.btnPlayCont)
            Assert.False(Eval(Function() s.tmrSequencer.Enabled))
            CheckLink(gw)
            Dim count As Integer = TimesTaken(gw, "ABM|" & LightOn)

            ' After Exit, another link check and the ON count compared with the one taken after
            ' stopping show that nothing is still sent.
            Run(Sub() s.btnExit.PerformClick())
            CheckLink(gw)
            Assert.Equal(count, TimesTaken(gw, "ABM|" & LightOn))
            DisconnectLan()
        End Using
    End Sub

    <Fact>
    Public Sub TheSequencerListIsEditedExportedAndImportedAndRefusesWhatIsNotAFrame()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim s As VALLATO.frmSequencer = main.sequencer
        Dim file As String = Path.Combine(TestFiles, "sequence-" & Guid.NewGuid().ToString("N") & ".txt")
        Run(Sub()
                main.SequenziatoreFrameMnu.PerformClick()
                s.btnClear.PerformClick()
                s.txtMsg.Text = "40 07 21 01 4E 01"
                s.btnAdd.PerformClick()
                s.txtMsg.Text = "68 0B FF 01 F0 40 FF FF 01 00"
                s.btnAdd.PerformClick()
                ' Selecting a row copies its frame, without the checksum, back into the text box,
                ' as the next assertion checks.
                s.lstSequence.SelectedIndex = 0
            End Sub)
        Assert.Equal("40 07 21 01 4E 01", Eval(Function() s.txtMsg.Text))
        Run(Sub()
                ' Modify replaces the selected first row. The half-byte frame added next is
                ' refused with text 113 and left out, so two rows remain, each stored with its two
                ' checksum bytes.
                s.txtMsg.Text = "48 07 21 01 7E C1"
                s.btnModify.PerformClick()
                s.txtMsg.Text = "48 07 2"
                s.btnAdd.PerformClick()
            End Sub)
        Assert.Equal(main.getLanguageText(113), ShownMessage())
        Run(Sub() main.newMessageBoxClose())
        Assert.Equal({"48 07 21 01 7E C1 FB B5", "68 0B FF 01 F0 40 FF FF 01 00 FA AB"}, Lines(s.lstSequence))

        Try
            ' The file name is put on the save dialog before Export is posted, so the dialog only
            ' has to be answered. The file holds the list's rows as shown, checksums included.
            Run(Sub() s.dlgSaveSequence.FileName = file)
            Post(Sub() s.btnExport.PerformClick())
            AnswerFileDialog()
            Assert.Equal(Lines(s.lstSequence), IO.File.ReadAllLines(file))

            Run(Sub()
                    s.lstSequence.SelectedIndex = 0
                    s.btnDeleteMsg.PerformClick()
                End Sub)
            Assert.Equal({"68 0B FF 01 F0 40 FF FF 01 00 FA AB"}, Lines(s.lstSequence))

            ' A line that is not a frame is left out with a warning; blank lines are skipped.
            IO.File.AppendAllText(file, vbCrLf & "not a frame" & vbCrLf & "40 07 21 01 4E 03 FA BF" & vbCrLf)
            ' Import replaces the list: the one row left after deleting is gone. The result is the
            ' file's three valid lines in their order, and the line already ending in its checksum
            ' FA BF gets no second one.
            Run(Sub() s.dlgOpenSequence.FileName = file)
            Post(Sub() s.btnImport.PerformClick())
            AnswerFileDialog()
            Assert.True(WaitUntil(Function() ShownMessage() = main.getLanguageText(113)))
            Run(Sub() main.newMessageBoxClose())
            Assert.Equal({"48 07 21 01 7E C1 FB B5", "68 0B FF 01 F0 40 FF FF 01 00 FA AB", "40 07 21 01 4E 03 FA BF"}, Lines(s.lstSequence))
        Finally
            ' Deleting the file and closing the form sit in Finally, so a failed assertion leaves
            ' neither behind.
            IO.File.Delete(file)
            Run(Sub() s.btnExit.PerformClick())
        End Try
    End Sub

    <Fact>
    Public Sub TheActuatorTestSwitchesTheAddressOnAndOffOnItsTimer()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim t As VALLATO.frmTestOut = main.testOut
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.VerificaAttuatoriMnu.PerformClick()
                    ' numH and numL are the address's two nibbles, 2 and 1. So the test drives
                    ' actuator 21, whose ON and OFF frames are the constants above.
                    t.numH.Value = 2
                    t.numL.Value = 1
                    t.btnTest.PerformClick()
                End Sub)
            Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|" & LightOff) = 1), "no OFF command")
            CheckLink(gw)
            ' ON comes before OFF in the output, and the gateway logs both channel states for that
            ' actuator, with UABC 0424 and UID 1A01.
            Assert.True(gw.Output.IndexOf(LightOn) < gw.Output.IndexOf(LightOff))
            Assert.Contains("[addr 21 family 3 UABC 0424 UID 1A01] channel 1: ON", gw.Output)
            Assert.Contains("[addr 21 family 3 UABC 0424 UID 1A01] channel 1: OFF", gw.Output)

            ' A second click on Test stops it: the device box is enabled again and the timer is
            ' off. The ON-plus-OFF count taken then must not grow once the form is closed.
            Click(t.btnTest)
            Assert.True(Eval(Function() t.cmbDevice.Enabled And Not t.tmrTest.Enabled))
            CheckLink(gw)
            Dim count As Integer = TimesTaken(gw, "ABM|" & LightOn) + TimesTaken(gw, "ABM|" & LightOff)

            Run(Sub() t.Close())
            CheckLink(gw)
            Assert.Equal(count, TimesTaken(gw, "ABM|" & LightOn) + TimesTaken(gw, "ABM|" & LightOff))
            DisconnectLan()
        End Using
    End Sub

    <Fact>
    Public Sub TheEconomizerReadsAndResetsEnergyCountersAndTemperatures()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim eco As VALLATO.frmEconomizer = main.economizer
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.Art53ABECOMnu.PerformClick()
                    ' Address 61, from nibbles 6 and 1, is the gateway's 53AB-ECO. The three
                    ' requests go out in one call on the form.
                    eco.addH1.Value = 6
                    eco.addL1.Value = 1
                    eco.btnReqE.PerformClick()
                    eco.btnReqC.PerformClick()
                    eco.btnReqT.PerformClick()
                End Sub)
            ' The stand-in's economizer: P 1234 -150 (1/100 kW), E 125 300 7 (1/10 kWh), C 11 22 33 44,
            ' T 215 (1/10 degree) and 2048, the sensor error.
            Assert.True(WaitUntil(Function() eco.lblT2.Text <> "---" And eco.lblC4.Text <> "---" And eco.lblP1.Text <> "---"), "no answer")
            ' Traced through the scales: 1234/100 = 12.34 and -150/100 = -1.5; 125, 300 and 7
            ' tenths give 12.5, 30 and 0.7; 215 tenths give 21.5; 2048 shows Error. ToString
            ' renders the expected numbers in the current culture.
            Assert.Equal({(12.34).ToString, (-1.5).ToString, (12.5).ToString, (30).ToString, (0.7).ToString, "11", "22", "33", "44", (21.5).ToString, "Error"},
                         Eval(Function() {eco.lblP1, eco.lblP2, eco.lblE1, eco.lblE2, eco.lblE3, eco.lblC1, eco.lblC2, eco.lblC3, eco.lblC4, eco.lblT1, eco.lblT2}.Select(Function(l) l.Text).ToArray()))

            Run(Sub()
                    eco.btnDelE.PerformClick()
                    eco.btnDelC.PerformClick()
                End Sub)
            ' After the two resets, energies and counters read 0 while power still reads 12.34, so
            ' the resets leave power alone.
            Assert.True(WaitUntil(Function() eco.lblE1.Text = "0" And eco.lblC4.Text = "0"), "not reset")
            Assert.Equal({(12.34).ToString, "0", "0", "0", "0", "0", "0", "0"},
                         Eval(Function() {eco.lblP1, eco.lblE1, eco.lblE2, eco.lblE3, eco.lblC1, eco.lblC2, eco.lblC3, eco.lblC4}.Select(Function(l) l.Text).ToArray()))

            Run(Sub() eco.btnCloseW.PerformClick())
            DisconnectLan()
        End Using
    End Sub

    <Fact>
    Public Sub TheAnalogInterfacePollsBothInputsWithTheirFunctionNamesAndScalesThem()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim an As VALLATO.frmABAN02 = main.analog
        Using gw As New Gateway()
            ConnectLan()
            Run(Sub()
                    main.Art53ABAN02Mnu.PerformClick()
                    ' Channels 71 and 72 come from nibbles 7/1 and 7/2. Step 2 and offset 10 apply
                    ' to channel 1's user value, and ticking both boxes starts the polling.
                    an.addH1.Value = 7
                    an.addL1.Value = 1
                    an.addH2.Value = 7
                    an.addL2.Value = 2
                    an.txtStep1.Text = "2"
                    an.txtOffsetC1.Text = "10"
                    an.chkCH1.Checked = True
                    an.chkCH2.Checked = True
                End Sub)
            ' Channel 71: current 1 (function 5), 65 uA, 45.6 % of full scale; channel 72: pulse
            ' count (function 11), voltage out of range.
            Assert.True(WaitUntil(Function() an.lblfunc1.Text <> "" And an.lblfunc2.Text <> ""), "no answer")
            Assert.Equal(FunctionName(main, 5), Eval(Function() an.lblfunc1.Text))
            Assert.Equal(FunctionName(main, 11), Eval(Function() an.lblfunc2.Text))
            ' The user value is the percentage scaled: 45.6 × 2 + 10 = 101.2. The expected text is
            ' taken from a Single.
            Assert.Equal({"65", (45.6).ToString, (101.2F).ToString}, Eval(Function() {an.lbliInput1.Text, an.lblpercentIn1.Text, an.lblUser1.Text}))
            Assert.Equal({"ERR", (15).ToString}, Eval(Function() {an.lblvInput2.Text, an.lbltInput2.Text}))
            ' Each channel is polled with its own request. The Contains checks match the request
            ' up to its two checksum bytes, which the length 07 counts.
            Assert.Contains("<- ABM|7807717160D0", gw.Output)
            Assert.Contains("<- ABM|7807727260D0", gw.Output)

            Run(Sub() an.btnCloseW.PerformClick())
            DisconnectLan()
        End Using
    End Sub

#Region "Steps"
    ''' <summary>The name of a 53ABAN02 function in the program's language (FunzPannelli, Pannello 60).</summary>
    Private Shared Function FunctionName(ByVal main As VALLATO.frmMainMDI, ByVal code As Integer) As String
        ' The column is chosen by the program's language code, as DescrFunzioneL followed by that
        ' code. The function code is passed as the parameter @p0, and Mid from 6 drops the
        ' description's first five characters.
        Dim language As String = Eval(Function() CStr(main.getLanguage()))
        Return Mid(CStr(Scalar("SELECT DescrFunzioneL" & language & " FROM FunzPannelli WHERE Pannello = 60 AND CodFunzione = @p0", code.ToString())), 6)
    End Function
#End Region

End Class
