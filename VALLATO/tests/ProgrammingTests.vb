Imports System.IO

''' <summary>
''' Reading the device in programming mode ("Cerca Modulo"), programming it ("Programma") and by
''' UID, offline programming; the details panel in the read-edit-program path.
''' </summary>
Public Class ProgrammingTests

    ' The stand-in's 442ABT4R2-2R (address 21, UID 1A01, firmware 0x17) is in programming mode;
    ' the read starts from another catalogue row. Channels read: address, function, parameters 1 and 2.
    <Fact>
    Public Sub ReadShowsTheDeviceAndProgramSendsTheEditedValuesThatTheNextReadShows()
        ' Every test starts from the main window returned by TheProgram.Main and reaches the
        ' programming panel and the details panel through its modules and details members.
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules, d As VALLATO.frmDetails = main.details
        Using gw As New Gateway()
            ' The connection is made inside the Using block and undone in Finally, so the program
            ' disconnects before the Gateway is disposed, even when an assertion fails.
            ConnectLan()
            Try
                OpenCatalogueRow("0021")
                Click(m.btnRead)
                ' The read is finished once the details panel shows the device's UID, so the test
                ' waits for that before checking anything else.
                Assert.True(WaitUntil(Function() d.txbUid.Text = "1A01"))
                ' Although the read began from row 0021, the panel's current catalogue row
                ' afterwards is 0424, the code the device reported.
                Assert.Equal("0424 03 23 0424", Eval(Function() d.lblUABC.Text & " " & d.lblTypeVal.Text & " " & d.lblFwVal.Text & " " & m.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString()))
                ' Before any edit, channel 1 has address 21, function 1, parameter 1 value 0 and
                ' parameter 2 value 1, and channel 2 has address 22.
                Assert.Equal("21 1 0 1 | 22 2 1 0", Eval(Function() Channels(m)))

                ' Setting the low address digit to 5 turns channel 1's address from 21 into 25,
                ' and index 1 of the first parameter combo holds value 1.
                Run(Sub()
                        m.AddLCh1.Value = 5
                        m.cmbParam1Ch1.SelectedIndex = 1
                    End Sub)
                Click(m.btnProgram)
                Assert.Equal("< DATA PRG OK >", Eval(Function() m.lblEsitoPrg.Text))
                ' The whole programming frame appears in the Gateway's output, so the edited
                ' address and parameter must have been placed into it at their fixed positions.
                Assert.Contains("<- ABM|6814210130990424" & "0202042501220201010100", gw.Output)

                ' This second read starts from the device's own catalogue row, so the values it
                ' shows come from the device and not from the earlier edit.
                OpenCatalogueRow("0424")
                Click(m.btnRead)
                ' Only the two edited values differ from the first read: the address is now 25 and
                ' parameter 1 is now 1, while channel 2 is unchanged.
                Assert.Equal("25 1 1 1 | 22 2 1 0", Eval(Function() Channels(m)))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    ' A 53ABM3S MONO (0042) whose catalogue lists one function: channel 1 takes its functions from
    ' another list (none here), channels 2 and 3 have that one function, selected, and "no function" ticked.
    <Fact>
    Public Sub AChannelOfOneFunctionHasItSelectedWhateverChannel1Lists()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules
        Dim functions As DataTable = Eval(Function() main.AveBusDataSet.Tables("FunzPannelli"))
        ' The row's values are given in the order of the table's columns, and the Finally block
        ' removes the row so the table is as it was when the test ends.
        Dim one As DataRow = Eval(Function() functions.Rows.Add(Nothing, 31, "1", "Funzione 1", "Function 1", "Function 1", False, True, "Function 1", "Function 1"))
        Try
            OpenCatalogueRow("0042")
            ' Channel 1's combo is empty, while channels 2 and 3 each hold their single function
            ' at index 0, stay enabled and have "no function" ticked.
            Assert.Equal("0 0 True True | 0 True True", Eval(Function() m.cmbFunzioneCh1.Items.Count & " " & m.cmbFunzioneCh2.SelectedIndex & " " & m.cmbFunzioneCh2.Enabled & " " & m.chkNoFunzioni2.Checked &
                                                              " | " & m.cmbFunzioneCh3.SelectedIndex & " " & m.cmbFunzioneCh3.Enabled & " " & m.chkNoFunzioni3.Checked))
        Finally
            ' The panel is closed before the added row is removed, so the panel is not left
            ' showing a function that no longer exists.
            CloseProgrammingPanel()
            Run(Sub() functions.Rows.Remove(one))
        End Try
    End Sub

    ' An 8015 whose first function (above 10) pairs channel 2 with channel 1: channel 2 keeps channel 1's
    ' address and its address can't be edited.
    <Fact>
    Public Sub APairedChannelsAddressStaysLocked()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules
        Dim functions As DataTable = Eval(Function() main.AveBusDataSet.Tables("FunzPannelli"))
        ' The same function 11 is added under two different codes, 51 and 81001, and both rows are
        ' removed again in Finally.
        Dim paired As DataRow() = Eval(Function() {functions.Rows.Add(Nothing, 51, "11", "Funzione 11", "Function 11", "Function 11", False, True, "Function 11", "Function 11"),
                                                    functions.Rows.Add(Nothing, 81001, "11", "Funzione 11", "Function 11", "Function 11", False, True, "Function 11", "Function 11")})
        Try
            OpenCatalogueRow("8015")
            ' The Or is False only when both of channel 2's address controls are disabled, while
            ' channel 1's high address digit stays editable.
            Assert.Equal("11 True False", Eval(Function() m.cmbFunzioneCh1.SelectedValue & " " & m.AddHCh1.Enabled & " " & (m.AddHCh2.Enabled Or m.AddLCh2.Enabled)))
        Finally
            CloseProgrammingPanel()
            Run(Sub() Array.ForEach(paired, Sub(row) functions.Rows.Remove(row)))
        End Try
    End Sub

    ' The 53ECO11W's sixth parameter byte: the value of its combo, with the TA position in bit 7
    ' (12 and the second position: 8C).
    <Fact>
    Public Sub TheLoadManagersSixthParameterIsSentAsItsValue()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules
        OpenCatalogueRow("0033")
        Try
            ' All of the setup and the frame call run inside one Eval, so the combos cannot be
            ' refilled between being set and being read.
            Assert.EndsWith("8C", Eval(Function()
                                           For Each combo As ListControl In {m.cmbParam1Ch1, m.cmbParam2Ch1, m.cmbParam3Ch1, m.cmbParam4Ch1, m.cmbParam5Ch1, m.cmbParam6Ch1}
                                               ' Each combo gets a one-item integer list and an
                                               ' empty ValueMember, so its selected value is the
                                               ' integer itself: 12 for parameter 6 and 0 for every
                                               ' other parameter.
                                               combo.DataSource = New Integer() {If(combo Is m.cmbParam6Ch1, 12, 0)}
                                               combo.ValueMember = ""
                                           Next
                                           main.details.cmbIotEcoTAPosition.SelectedIndex = 1
                                           ' In the result, 12 is 0x0C and the second TA position
                                           ' sets bit 7 (0x80), so the sixth parameter byte is
                                           ' 0x0C Or 0x80, which is 0x8C, at the end of the
                                           ' returned string.
                                           Return main.programChParams(&H33, 1, 6)
                                       End Function))
        Finally
            CloseProgrammingPanel()
        End Try
    End Sub

    ''' <summary>
    ''' The two address digits are written in hex one after the other, so AddH 2 and AddL 1 give
    ''' "21", followed by the function and the first two parameters.
    ''' </summary>
    Private Shared Function Channels(ByVal m As VALLATO.frmModules) As String
        Return String.Format("{0:X}{1:X} {2} {3} {4} | {5:X}{6:X} {7} {8} {9}", CInt(m.AddHCh1.Value), CInt(m.AddLCh1.Value), m.cmbFunzioneCh1.SelectedValue, m.cmbParam1Ch1.SelectedValue, m.cmbParam2Ch1.SelectedValue,
                             CInt(m.AddHCh2.Value), CInt(m.AddLCh2.Value), m.cmbFunzioneCh2.SelectedValue, m.cmbParam1Ch2.SelectedValue, m.cmbParam2Ch2.SelectedValue)
    End Function

    ' A device of each family read into its details panel, one value changed there (a
    ' picture toggle, a trackbar, a number, a key's combo), programmed, read again. The 442TCW is put
    ' in programming mode by its UID from the details panel's UID box.
    <Theory>
    <InlineData("Termostato", "0021", "030A000002321400011000")>
    <InlineData("53AB-DIM", "0027", "8A14893C0A41")>
    <InlineData("53AB-ECO", "800C", "0121222324252627280F23191E23281001")>
    <InlineData("442TCW", "0035", "401E1E00000F5064270504100000000000")>
    Public Sub ADetailsPanelChangeGoesIntoTheProgrammingFrameAndComesBack(ByVal device As String, ByVal code As String, ByVal programmedParameters As String)
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules, d As VALLATO.frmDetails = main.details
        ' The 442TCW case starts the Gateway with no device in programming mode, because that
        ' device is put into programming mode by its UID later in the test.
        Using gw As New Gateway(If(device = "442TCW", "", InProgrammingMode(device)))
            ConnectLan()
            Try
                OpenCatalogueRow(code)
                If device = "442TCW" Then
                    Run(Sub()
                            d.txbUid.Text = "1A0A"
                            ' Setting Text does not raise the key handler, so OnKeyUp is raised by
                            ' hand after the text is written into the UID box.
                            Raise(d.txbUid, "OnKeyUp", New KeyEventArgs(Keys.A))
                        End Sub)
                    Click(d.btnProgUID)
                    ' Programming mode by UID has taken effect once the UID box turns gold and the
                    ' main window holds the same UID as the current device.
                    Assert.True(WaitUntil(Function() d.txbUid.Text = "1A0A" And d.txbUid.ForeColor = Color.Gold And main.actualDeviceUid = "1A0A"))
                Else
                    Click(m.btnRead)
                End If
                Assert.Equal(code, Eval(Function() d.lblUABC.Text))

                Select Case device
                    Case "Termostato"
                        ' Clicking the season picture turns flag byte 0x11 into 0x10, clearing
                        ' only bit 0, while the hysteresis value is left as it was.
                        Assert.Equal("0.3 11", Eval(Function() d.numIsteresi.Value & " " & Hex(d.get44xABTM03Bflag1())))
                        Run(Sub() Raise(d.pbStagione, "OnClick", EventArgs.Empty))
                        Assert.Equal("10", Eval(Function() Hex(d.get44xABTM03Bflag1())))
                    Case "53AB-DIM"
                        Assert.Equal(5, Eval(Function() d.tbRamp.Value))
                        Dim rampText As String = Eval(Function() d.lblRampV.Text)
                        Run(Sub() d.tbRamp.Value = 9)
                        ' Only a change of the ramp label is checked, not its exact text, when the
                        ' trackbar moves from 5 to 9.
                        Assert.NotEqual(rampText, Eval(Function() d.lblRampV.Text))
                    Case "53AB-ECO"
                        Assert.Equal("33 2.0", Eval(Function() d.numAdd1.Value & " " & d.numPot2.Value))
                        Run(Sub() d.numPot2.Value = 3.5D)
                    Case "442TCW"
                        Assert.Equal("ON relè|OFF relè|-", Eval(Function() d.lblBoxL1_442TCW.Text & "|" & d.lblBoxL2_442TCW.Text & "|" & d.lblBoxL5_442TCW.Text))
                        Run(Sub()
                                Raise(d.pBoxL5_442TCW, "OnClick", EventArgs.Empty)
                                d.cmbBtn442TCWType.SelectedIndex = 1
                                Raise(d.cmbBtn442TCWType, "OnSelectionChangeCommitted", EventArgs.Empty)
                            End Sub)
                        Assert.Equal("OFF relè", Eval(Function() d.lblBoxL5_442TCW.Text))
                End Select

                Click(m.btnProgram)
                Assert.Equal("< DATA PRG OK >", Eval(Function() m.lblEsitoPrg.Text))
                ' The dots skip the bytes that vary between devices, and the trailing .{4} plus a
                ' newline puts the expected parameters just before the frame's last four
                ' characters; the vbLf appended to the output lets the final line match as well.
                Assert.Matches("<- ABM\|68.{8}99" & code & ".{10}" & programmedParameters & ".{4}\n", gw.Output & vbLf)

                ' Reading the device again from its own row shows that the changed value was
                ' programmed into the device and reported back by it.
                OpenCatalogueRow(code)
                Click(m.btnRead)
                Select Case device
                    Case "Termostato" : Assert.Equal("0.3 10", Eval(Function() d.numIsteresi.Value & " " & Hex(d.get44xABTM03Bflag1())))
                    Case "53AB-DIM" : Assert.Equal(9, Eval(Function() d.tbRamp.Value))
                    Case "53AB-ECO" : Assert.Equal(3.5D, Eval(Function() d.numPot2.Value))
                    Case "442TCW" : Assert.Equal("OFF relè", Eval(Function() d.lblBoxL5_442TCW.Text))
                End Select
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    ' The details panel's UID box takes hex digits only, and a UID no device has is sent to the bus, gets no
    ' answer and is shown in red.
    <Fact>
    Public Sub AUidEntryWithNoDeviceGetsNoAnswerAndTurnsRed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim d As VALLATO.frmDetails = main.details
        Using gw As New Gateway()
            ConnectLan()
            Try
                OpenCatalogueRow("0035")
                Dim key As New KeyPressEventArgs("G"c)
                Run(Sub() Raise(d.txbUid, "OnKeyPress", key))
                ' A Handled value of True means the key handler rejected 'G' as a non-hex
                ' character.
                Assert.True(key.Handled)

                Run(Sub()
                        d.txbUid.Text = "2222"
                        Raise(d.txbUid, "OnKeyUp", New KeyEventArgs(Keys.D2))
                    End Sub)
                Click(d.btnProgUID)
                Assert.True(WaitUntil(Function() d.txbUid.ForeColor = Color.Red))
                ' The UID request with 2222 is still sent to the bus even though no device holds
                ' that UID.
                Assert.Contains("<- ABM|680BFF01F04300222200", gw.Output)
                ' The output must contain no incoming frame of this shape, so the red colour comes
                ' from the missing answer.
                Assert.DoesNotMatch("-> abm\|1\|68.{8}91", gw.Output)
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    ' A list of two programming strings built from the programming panel, saved as a .prg file,
    ' cleared and imported back (a file that is not such a list imports nothing), then one string sent
    ' to its device: the device's 0xA9 answer marks the row programmed.
    <Fact>
    Public Sub AnOfflineListIsSavedImportedAndOneStringIsSentAndAnswered()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim m As VALLATO.frmModules = main.modules, offline As VALLATO.frmProgOffline = main.progOffline
        Dim file As String = Path.Combine(TestFiles, "ProgrammingTests.prg")
        ' The file is deleted first so that the existence check after saving can only pass once
        ' the save has written the file.
        System.IO.File.Delete(file)
        Using gw As New Gateway()
            ConnectLan()
            Try
                For Each item As String() In {New String() {"0424", "Luce sala", "Luce cucina"}, New String() {"0021", "Termostato bagno", ""}}
                    OpenCatalogueRow(item(0))
                    ' Only the 0424 entry is read from the device, so the 0021 entry is built from
                    ' the catalogue row's own values.
                    If item(0) = "0424" Then Click(m.btnRead)
                    ' When the offline window is not open, a first click opens it, and the click
                    ' that follows is the one after which the description panel is awaited.
                    If Not Eval(Function() offline.Visible) Then Click(m.btnProgOff)
                    Click(m.btnProgOff)
                    Assert.True(WaitUntil(Function() offline.pnlDesc.Visible))
                    Run(Sub()
                            offline.txtDesc1.Text = item(1)
                            offline.txtDesc2.Text = item(2)
                        End Sub)
                    Click(offline.btnDesc)
                    Assert.True(WaitUntil(Function() offline.lstProgMsg.Items.Count > 0 AndAlso offline.lstProgMsg.Items(offline.lstProgMsg.Items.Count - 1).Text.Contains(item(1))))
                    ' The programming frame is closed after each entry so that the next catalogue
                    ' row opens in a fresh panel.
                    Run(Sub() m.btnCloseFrame.PerformClick())
                Next
                Assert.Contains("| 68142101309904240202042101220200010100EEF1 ", Eval(Function() offline.lstProgMsg.Items(0).Text))
                Assert.Contains("| 681901016099002101020B", Eval(Function() offline.lstProgMsg.Items(1).Text))

                ' Post is used for the menu items that open a file dialog, which AnswerFileDialog
                ' then fills in.
                Post(Sub() offline.tsmSave.PerformClick())
                AnswerFileDialog(file)
                ' The save is complete once the file exists and holds six lines for the two
                ' entries.
                Assert.True(WaitUntil(Function() System.IO.File.Exists(file) AndAlso System.IO.File.ReadAllLines(file).Length = 6))
                Run(Sub() offline.tsmClear.PerformClick())
                Post(Sub() offline.tsmImport.PerformClick())
                ' Importing a file that is not a programming list, after the list was cleared,
                ' must leave the list empty.
                AnswerFileDialog(Path.Combine(TheProgram.Folder, "AVEBus.sql"))
                Assert.Equal(0, Eval(Function() offline.lstProgMsg.Items.Count))
                Post(Sub() offline.tsmImport.PerformClick())
                AnswerFileDialog(file)
                Assert.True(WaitUntil(Function() offline.lstProgMsg.Items.Count = 2))
                Assert.Contains("Termostato bagno", Eval(Function() offline.lstProgMsg.Items(1).Text))

                Run(Sub()
                        offline.lstProgMsg.Items(0).Selected = True
                        Raise(offline.lstProgMsg, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                        offline.tsmSetProg.PerformClick()
                    End Sub)
                ' The chosen row's address 21 is split into a high digit of 2 and a low digit of
                ' 1.
                Assert.Equal("2 1", Eval(Function() offline.numH.Value & " " & offline.numL.Value))
                Click(offline.btnAdd)
                ' The "[P]" prefix and the lime colour only appear after the device answers, so
                ' waiting for them also waits for that answer.
                Assert.True(WaitUntil(Function() offline.lstProgMsg.Items(0).Text.StartsWith("| [P] |") And offline.lstProgMsg.Items(0).ForeColor = Color.Lime))
                Assert.Contains("<- ABM|68142101309904240202042101220200010100EEF1", gw.Output)
                ' Sent again, with another row picked before the answer: that row stays as it was.
                Run(Sub()
                        offline.tsmSetProg.PerformClick()
                        offline.btnAdd.PerformClick()
                        offline.lstProgMsg.Items(1).Selected = True
                        Raise(offline.lstProgMsg, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                    End Sub)
                ' A value of 0 in askRemoteProg marks that the pending answer has been handled, so
                ' row 1 can be checked only after that point.
                Assert.True(WaitUntil(Function() offline.askRemoteProg = 0))
                Assert.Contains("Termostato bagno", Eval(Function() offline.lstProgMsg.Items(1).Text))
            Finally
                ' The offline window is closed before disconnecting, so that its list does not
                ' carry over into other tests.
                Run(Sub() offline.Close())
                DisconnectLan()
            End Try
        End Using
    End Sub

End Class
