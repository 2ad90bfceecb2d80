''' <summary>
''' The 44xAB-IR receiver, the 53AB-LIGHT DALI gateway, the 53AB-DIM groups and the ABT4R2
''' instruction pictures, run from the program's menus and buttons against the bus stand-in.
''' </summary>
Public Class DeviceToolsTests

#Region "44xAB-IR receiver"
    Private Shared Function OpenRemote() As VALLATO.frmRemote
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.Art44xABIRMnu.PerformClick())
        Run(Sub() main.remote.clearFields(True))
        Return main.remote
    End Function

    ''' <summary>Steps the key's mode picture to the mode (it starts at 3, the empty state).</summary>
    Private Shared Sub SetKey(ByVal remote As VALLATO.frmRemote, ByVal key As Integer, ByVal mode As Integer, ByVal code As String, ByVal message As String)
        ' Each key has a mode picture, a code box and a message box. All three are found by name
        ' with the key's number appended, such as pMode3, txtP3 and txtF3.
        Dim picture As PictureBox = Eval(Function() CType(remote.Controls.Find("pMode" & key, True)(0), PictureBox))
        ' Each click steps the picture to its next mode, and its AccessibleDescription holds the
        ' current mode as text. The loop clicks until that text matches, so it only ends if the
        ' requested mode is one the picture cycles through.
        Do Until Eval(Function() picture.AccessibleDescription) = mode.ToString()
            UserClick(picture)
        Loop
        ' The key's check box is ticked after its fields are filled; this is what makes the key
        ' part of the download.
        Run(Sub()
                remote.Controls.Find("txtP" & key, True)(0).Text = code
                remote.Controls.Find("txtF" & key, True)(0).Text = message
                CType(remote.Controls.Find("CheckBox" & key, True)(0), CheckBox).Checked = True
            End Sub)
    End Sub

    ''' <summary>
    ''' Gives a key as "mode code message", so one string comparison checks all three fields read
    ''' back from the receiver.
    ''' </summary>
    Private Shared Function Key(ByVal remote As VALLATO.frmRemote, ByVal index As Integer) As String
        Return Eval(Function() remote.Controls.Find("pMode" & index, True)(0).AccessibleDescription & " " & remote.Controls.Find("txtP" & index, True)(0).Text & " " & remote.Controls.Find("txtF" & index, True)(0).Text)
    End Function

    <Fact>
    Public Sub TheIrReceiverIsFoundAndItsKeyTableWrittenAndReadBack()
        Using gw As New Gateway()
            ConnectLan()
            Dim remote As VALLATO.frmRemote = OpenRemote()
            Try
                ' The receiver at the default gateway answers the search with address 51 and the
                ' found status text.
                Click(remote.btnSearch)
                Assert.Equal("51 " & LanguageText(282), Eval(Function() remote.lblAdd.Text & " " & remote.lblStatus.Text))

                ' Key 3 is set to mode 1 with code A5, and key 20 to mode 2 with code 0C. These
                ' give two distinct writes to look for in the gateway's output.
                SetKey(remote, 3, 1, "A5", "2101")
                SetKey(remote, 20, 2, "0C", "48228F")
                Click(remote.btnDownload)
                ' A green label marks each key the download wrote successfully.
                Assert.Equal({Color.Green, Color.Green}, Eval(Function() {remote.lblP3.BackColor, remote.lblP20.BackColor}))
                ' Each written line ends with the key's code followed by its message, so A5 2101
                ' and 0C 48228F can be seen at the end of the two commands.
                Assert.Contains("<- ABM|780B5101A01D42A52101", gw.Output)
                Assert.Contains("<- ABM|780C5101A01D930C48228F", gw.Output)

                ' The fields are cleared before the upload, so the values checked next can only
                ' have come back from the receiver.
                Run(Sub() remote.clearFields(True))
                Click(remote.btnUpload)
                Assert.Equal("1 A5 2101", Key(remote, 3))
                Assert.Equal("2 0C 48228F", Key(remote, 20))
                ' Key 4 was never set, and it reads back as mode 0 with a dash and the
                ' not-programmed text.
                Assert.Equal("0 - " & LanguageText(285), Key(remote, 4))
            Finally
                Run(Sub() remote.btnExit.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheDownloadStopsAtAKeyCodeThatIsNotTwoHexDigits()
        Using gw As New Gateway()
            ConnectLan()
            Dim remote As VALLATO.frmRemote = OpenRemote()
            Try
                Click(remote.btnSearch)
                ' Key 5's code "7" is only one hex digit, while key 6's "B6" is valid.
                SetKey(remote, 5, 1, "7", "40")
                SetKey(remote, 6, 1, "B6", "40")
                Click(remote.btnDownload)
                ' Both keys turn red, including the valid key 6.
                Assert.Equal({Color.Red, Color.Red}, Eval(Function() {remote.lblP5.BackColor, remote.lblP6.BackColor}))
                ' No line starting ABM|78 reaches the gateway, so not even key 6 is written once
                ' the bad code is met.
                Assert.DoesNotContain("<- ABM|78", gw.Output)
            Finally
                Run(Sub() remote.btnExit.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WithoutAReceiverTheSearchLeavesUploadAndDownloadOff()
        ' The gateway's device list is rebuilt without any line that starts with the receiver's
        ' name, so the bus has no IR receiver to find.
        Using gw As New Gateway(DevicesChanged("noIR", Function(line) If(line.StartsWith("name=RicevitoreIR "), "", line)))
            ConnectLan()
            Dim remote As VALLATO.frmRemote = OpenRemote()
            Try
                Click(remote.btnSearch)
                ' The address shows "?" with the not-found text, and both transfer buttons stay
                ' disabled.
                Assert.Equal("? " & LanguageText(281) & " False False", Eval(Function() remote.lblAdd.Text & " " & remote.lblStatus.Text & " " & remote.btnUpload.Enabled & " " & remote.btnDownload.Enabled))
            Finally
                Run(Sub() remote.btnExit.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub
#End Region

#Region "53AB-LIGHT DALI gateway"
    ''' <summary>Opens the page from the menu and types the gateway's address C1.</summary>
    Private Shared Function OpenLights() As VALLATO.frmABLIGHT
        ' The page and its dialogs are held by the main window and opened from its menu, so state
        ' from one test carries into the next unless it is reset.
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.Art53ABLIGHTMnu.PerformClick())
        Run(Sub()
                ' The first device in the list is chosen, then the high and low address parts are
                ' set to C and 1.
                main.lights.ABLIGHT_cmbDevicesList.SelectedIndex = 0
                main.lights.addH.Value = &HC
                main.lights.addL.Value = 1
            End Sub)
        Return main.lights
    End Function

    Private Shared Sub CloseLights(ByVal lights As VALLATO.frmABLIGHT)
        Run(Sub()
                lights.btnCloseW.PerformClick()
                ' The RGBW, fade-rate and dimmer dialogs live on the main window and are not
                ' closed by the page's close button. They are hidden here so the next test finds
                ' them closed.
                TheProgram.Main().DALIdimmerRGBW.Hide()
                TheProgram.Main().DALIfadeRate.Hide()
                TheProgram.Main().DALIDimmerConf.Hide()
            End Sub)
        DisconnectLan()
    End Sub

    ''' <summary>
    ''' Waits until the status read-out has filled the group list (16 groups, two lines each) and the
    ''' program's thread has left the timer tick that read it: the buttons come back inside that tick,
    ''' which lets the window's messages through, and a user's next click comes after it, when the tick
    ''' can read the next answer.
    ''' </summary>
    Private Shared Sub WaitForStatus(ByVal lights As VALLATO.frmABLIGHT)
        ' And is used, not AndAlso, so every condition is evaluated each time. 32 group lines
        ' means 16 groups with a heading and a member line each. 64 configuration lines means one
        ' line per DALI address from 0 to 63.
        Assert.True(WaitUntil(Function() lights.lstGroups.Items.Count = 32 And lights.lstConf.Items.Count = 64 And lights.btnStatus.Enabled _
                                  And Not New StackTrace().GetFrames().Any(Function(f) f.GetMethod().Name = "tmrRefresh_Tick"), 20000), "no DALI status")
    End Sub

    <Fact>
    Public Sub TheDaliGatewayShowsItsLampsAndGroupsAndMovesALampToAnotherAddress()
        Using gw As New Gateway()
            ConnectLan()
            Dim lights As VALLATO.frmABLIGHT = OpenLights()
            Try
                Click(lights.btnStatus)
                WaitForStatus(lights)
                ' A lamp's line index in the configuration list is its DALI address. Lamp 0 is
                ' mapped to module address 10, while lamp 9 is detected but has no module address.
                Assert.Equal("[ Addr: DALI 00 > AVE 10 ] [ Mode: ABRx | ABDI ] [ DALI 00 DETECTED and configured ]", Lines(lights.lstConf)(0))
                Assert.Equal("[ Addr: DALI 09 > AVE -- ] [ Mode: ABRx | ABDI ] [ DALI 09 DETECTED but not configured ]", Lines(lights.lstConf)(9))
                ' A group's member line sits at index 2n+1. Index 1 is group 0 with lamps 00 and
                ' 01, index 3 is group 1, index 5 is the empty group 2, and index 31 is the last
                ' group, holding lamp 09.
                Assert.Equal({" > [00 01]", " > [01 02]", " > [---]", " > [09]"}, {Lines(lights.lstGroups)(1), Lines(lights.lstGroups)(3), Lines(lights.lstGroups)(5), Lines(lights.lstGroups)(31)})

                ' Lamp 2 joins group 4 from the context menu of its line.
                Run(Sub()
                        lights.lstConf.SelectedIndex = 2
                        ' The context menu is opened over the lamp's own line, so its group items
                        ' act on the selected lamp 2.
                        lights.cmsGroups.Show(lights.lstConf, New Point(10, 10))
                    End Sub)
                Run(Sub() lights.tsmGrp05.PerformClick())
                ' The gateway logs 0012 as lamp 2's group bits. 0x12 sets bits 1 and 4: group 1,
                ' which lamp 2 already held, and the newly added group 4.
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 2 groups 0012")))
                ' Index 9 is 2·4+1, the member line of group 4, which now lists lamp 02.
                Assert.Equal(" > [02]", Lines(lights.lstGroups)(9))

                ' Lamp 9 takes address 5; the page reads the line again.
                Run(Sub()
                        lights.cmsGroups.Hide()
                        lights.lstConf.SelectedIndex = 9
                        ' The address change opens a panel whose high and low parts give the new
                        ' address 05.
                        lights.btnAddChange.PerformClick()
                        lights.numDALIaddH.Value = 0
                        lights.numDALIaddL.Value = 5
                        lights.btnExec.PerformClick()
                    End Sub)
                ' The page shows the accepted-change text and then reads the status again. The
                ' wait below makes sure that read has finished before the lists are checked.
                Assert.True(WaitUntil(Function() lights.lblAnswer.Text = LanguageText(951)))
                WaitForStatus(lights)
                Assert.Equal(" > [05]", Lines(lights.lstGroups)(31))
                Assert.EndsWith("[ DALI 05 DETECTED but not configured ]", Lines(lights.lstConf)(5))

                ' An address in use is refused.
                Run(Sub()
                        ' The panel left open by the previous change is closed before the next one
                        ' starts.
                        lights.btnClose.PerformClick()
                        lights.lstConf.SelectedIndex = 5
                        lights.btnAddChange.PerformClick()
                        ' Address 1 already belongs to a lamp, so the gateway is expected to
                        ' answer with the refused text instead of the success text.
                        lights.numDALIaddL.Value = 1
                        lights.btnExec.PerformClick()
                    End Sub)
                Assert.True(WaitUntil(Function() lights.lblAnswer.Text = LanguageText(954)))
                Run(Sub() lights.btnClose.PerformClick())
            Finally
                CloseLights(lights)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheInitialisationReadsTheNewAddressesAndTheLampCheckCommandsTheLamp()
        Using gw As New Gateway()
            ConnectLan()
            Dim lights As VALLATO.frmABLIGHT = OpenLights()
            Try
                ' The first entry of the initialisation list is chosen before starting.
                Run(Sub() lights.cmbList.SelectedIndex = 0)
                Click(lights.btnInit)
                ' The wait panel must first appear and then disappear. Checking only that it is
                ' hidden could pass before initialisation had even begun.
                Assert.True(WaitUntil(Function() lights.PanelWait.Visible))
                Assert.True(WaitUntil(Function() Not lights.PanelWait.Visible, 20000))
                WaitForStatus(lights)
                ' After initialisation the gateway reports a new lamp at address 3. It is detected
                ' but not configured, and it sits in the last group.
                Assert.EndsWith("[ DALI 03 DETECTED but not configured ]", Lines(lights.lstConf)(3))
                Assert.Equal(" > [03]", Lines(lights.lstGroups)(31))

                Run(Sub() lights.lstConf.SelectedIndex = 1)
                Click(lights.btnCommand)
                ' A lamp check sends lamp 1 the two commands C1 and 41, repeated by the page's
                ' cycle timer.
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 1: command 7E C1") And gw.Output.Contains("DALI lamp 1: command 7E 41")))
                ' A second click on the same button stops the check, which is seen as the cycle
                ' timer being disabled.
                Click(lights.btnCommand)
                Assert.False(Eval(Function() lights.tmrCycle.Enabled))
            Finally
                CloseLights(lights)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheSelectedScenesOfALampAreWrittenAndReadBack()
        Using gw As New Gateway()
            ConnectLan()
            Dim lights As VALLATO.frmABLIGHT = OpenLights()
            Dim scenes As VALLATO.frmDALIscenes = TheProgram.Main().scenesDALI
            Try
                Click(lights.btnStatus)
                WaitForStatus(lights)
                Run(Sub() lights.lstConf.SelectedIndex = 1)
                Click(lights.btnScenes)
                ' Unset scenes show 255 before anything is written.
                Assert.Equal({"255", "255"}, Eval(Function() {scenes.txtScene02.Text, scenes.txtScene05.Text}))

                Run(Sub()
                        scenes.chkScene02.Checked = True
                        scenes.txtScene02.Text = "5"
                        scenes.chkEn02.Checked = True
                        scenes.chkScene05.Checked = True
                        scenes.txtScene05.Text = "0"
                        scenes.chkEn05.Checked = True
                        ' Typed with a trailing point and with one decimal: 10 % and 10.5 %.
                        scenes.chkScene07.Checked = True
                        scenes.txtScene07.Text = "10."
                        scenes.chkEn07.Checked = True
                        scenes.chkScene08.Checked = True
                        scenes.txtScene08.Text = "10.5"
                        scenes.chkEn08.Checked = True
                    End Sub)
                ' Post does not wait for the click to finish. The click shows a message panel and
                ' waits for its answer, which is given by the single-lamp button below.
                Post(Sub() scenes.btnUpdateSel.PerformClick())
                Assert.True(WaitUntil(Function() scenes.pnlMsg.Visible))
                Run(Sub() scenes.btnSingleAdd.PerformClick())
                Assert.True(WaitUntil(Function() scenes.btnUpdate.Enabled))
                ' The gateway logs the stored levels for the typed percentages: 5 gives 144, 0
                ' gives 0, 10 gives 170 and 10.5 gives 171. The trailing point in "10." is
                ' accepted as 10.
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 1 scene 1: 144")))
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 1 scene 4: 0")))
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 1 scene 6: 170") And gw.Output.Contains("DALI lamp 1 scene 7: 171")))
                ' Box 03 was left unchecked, so scene 2 is never written by the selected-scenes
                ' update.
                Assert.DoesNotContain("scene 2:", gw.Output)

                ' The box is emptied first, so the value checked next must come from the reload.
                Run(Sub() scenes.txtScene02.Text = "")
                Click(scenes.btnReload)
                ' The level stored as 144 reads back as 4.96 rather than the typed 5. The zero
                ' stays 0, and the unwritten scene 2 is 255.
                Assert.Equal({"4.96", "0", "255"}, Eval(Function() {scenes.txtScene02.Text, scenes.txtScene05.Text, scenes.txtScene03.Text}))

                ' The levels shown are written back as they are by "all scenes", and so are
                ' 10.5 % and 20 % typed as "10.5" and "20.", and a used scene whose box is cleared as 0.
                Run(Sub()
                        scenes.chkScene10.Checked = True
                        scenes.txtScene10.Text = "10.5"
                        scenes.chkScene11.Checked = True
                        scenes.txtScene11.Text = "20."
                        scenes.chkScene12.Checked = True
                        scenes.txtScene12.Text = ""
                    End Sub)
                ' "All scenes" writes every scene, not only the ticked ones. The same Post pattern
                ' is used because it asks the same question through the message panel.
                Post(Sub() scenes.btnUpdate.PerformClick())
                Assert.True(WaitUntil(Function() scenes.pnlMsg.Visible))
                Run(Sub() scenes.btnSingleAdd.PerformClick())
                ' Writing every scene takes longer, so this wait is longer than the default.
                Assert.True(WaitUntil(Function() scenes.btnUpdate.Enabled, 30000))
                ' Scene 15, the last one, carries the unchanged 255, which shows the whole table
                ' was sent.
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI lamp 1 scene 15: 255")))
                ' Scene 1 is logged exactly twice, once by each update. The shown 4.96 is written
                ' back as 144, the same value as before, not as a new level.
                Assert.Equal(2, gw.Output.Split(ControlChars.Lf).Count(Function(l) l.EndsWith("DALI lamp 1 scene 1: 144")))
                ' Box 10 typed as 10.5 gives 171 and box 11 typed as "20." gives 195, matching the
                ' earlier 10.5 result. The emptied box 12 is written as 0.
                Assert.Contains("DALI lamp 1 scene 9: 171", gw.Output)
                Assert.Contains("DALI lamp 1 scene 10: 195", gw.Output)
                Assert.Contains("DALI lamp 1 scene 11: 0", gw.Output)
            Finally
                CloseLights(lights)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheRgbwFadeRateAndDimmerDialogsWriteAndReadTheGateway()
        Using gw As New Gateway()
            ConnectLan()
            Dim lights As VALLATO.frmABLIGHT = OpenLights()
            Dim main As VALLATO.frmMainMDI = TheProgram.Main()
            Try
                ' RGBW: a click marks the lamp and the three after it.
                Dim rgbw As VALLATO.frmDALIdimmerRGBW = main.DALIdimmerRGBW
                Click(lights.btnDimmerRGBWConf)
                ' The dialog reads the gateway when it opens, and its update button is enabled
                ' once that read has finished.
                Assert.True(WaitUntil(Function() rgbw.btnUpdateDimConf.Enabled))
                UserClick(rgbw.txtRgbw05)
                Click(rgbw.btnUpdateDimConf)
                ' The lamp bits are logged as 16 hex digits. F0 sets bits 4 to 7, so the click on
                ' box 05 marked lamps 4 to 7, one below the box numbers.
                Assert.True(WaitUntil(Function() gw.Output.Contains("DALI RGBW lamps 00000000000000F0")))
                ' The dialog is reset to its defaults, so the blue boxes after the reload can only
                ' come from the gateway.
                Run(Sub() rgbw.DALIdimmerSetDefaultValues())
                Click(rgbw.btnReloadDimConf)
                Assert.True(WaitUntil(Function() rgbw.txtRgbw08.BackColor = Color.Blue))
                ' Boxes 05 to 08 are blue after the reload, while their neighbours 04 and 09 are
                ' black.
                Assert.Equal({Color.Black, Color.Blue, Color.Black}, Eval(Function() {rgbw.txtRgbw04.BackColor, rgbw.txtRgbw05.BackColor, rgbw.txtRgbw09.BackColor}))

                ' Fade rates of the groups.
                Dim fade As VALLATO.frmDALIfadeRate = main.DALIfadeRate
                Click(lights.btnGroupFadeRateConf)
                Assert.True(WaitUntil(Function() fade.pnlDALIFadeRate.Enabled))
                Run(Sub()
                        fade.cmbfadeRateG1.SelectedIndex = 3
                        fade.cmbfadeRateG8.SelectedIndex = 7
                    End Sub)
                Click(fade.btnUpdateFadeRateConf)
                ' After the reset and reload, G1 and G8 show the written entries 3 and 7. G2 shows
                ' 0, so groups that were not touched come back unchanged.
                Run(Sub() fade.DALIdimmerSetDefaultValues())
                Click(fade.btnReloadFadeRateConf)
                Assert.True(WaitUntil(Function() fade.cmbfadeRateG1.SelectedIndex = 3 And fade.cmbfadeRateG8.SelectedIndex = 7 And fade.cmbfadeRateG2.SelectedIndex = 0))

                ' Data of lamp 0: the minimum level written is read back; a minimum not below the
                ' maximum is refused before anything is sent.
                Dim dimmer As VALLATO.frmDALIdimmerConfiguration = main.DALIDimmerConf
                Click(lights.btnDimmerConf)
                ' The dimmer dialog opens on lamp 0. "Yes" means the lamp answered, and the update
                ' button is enabled only then.
                Assert.True(WaitUntil(Function() dimmer.txtPresence.Text = "Yes" And dimmer.btnUpdateDimConf.Enabled))
                ' The minimum level box shows its level first, so its first word is compared: 170
                ' for this lamp, which is a DT6 LED dimmer.
                Assert.Equal("DT6 Dimmer Led 170", Eval(Function() dimmer.txtDaliTypeVaL.Text & " " & dimmer.cmbDaliDevParamsMinLevelVal.Text.Split(" "c)(0)))
                Run(Sub() dimmer.cmbDaliDevParamsMinLevelVal.SelectedIndex = 30)
                Click(dimmer.btnUpdateDimConf)
                Assert.True(WaitUntil(Function() dimmer.lblDALIdimmerMessage.Text = LanguageText(697)))
                ' The gateway logs the lamp's parameter block as written after the minimum level
                ' was changed to entry 30.
                Assert.Contains("DALI lamp 0: 0100FE00C8FEFE0700", gw.Output)
                ' Maximum entry 10 is below minimum entry 30. The dialog refuses this with the
                ' message text before anything is sent.
                Run(Sub() dimmer.cmbDaliDevParamsMaxLevVal.SelectedIndex = 10)
                Click(dimmer.btnUpdateDimConf)
                Assert.Equal(LanguageText(950), Eval(Function() dimmer.lblDALIdimmerMessage.Text))
                Click(dimmer.btnReloadDimConf)
                ' The reload gives minimum 30 and maximum 84. The refused maximum of 10 never
                ' reached the gateway.
                Assert.True(WaitUntil(Function() dimmer.cmbDaliDevParamsMinLevelVal.SelectedIndex = 30 And dimmer.cmbDaliDevParamsMaxLevVal.SelectedIndex = 84))

                ' No lamp at address 5.
                Run(Sub() dimmer.cmbDaliDevParamsAddrVal.SelectedIndex = 5)
                ' Address 5 has no lamp. The presence box shows "No" and the update button stays
                ' disabled.
                Click(dimmer.btnReloadDimConf)
                Assert.True(WaitUntil(Function() dimmer.txtPresence.Text = "No"))
                Assert.False(Eval(Function() dimmer.btnUpdateDimConf.Enabled))
            Finally
                CloseLights(lights)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WithoutAGatewayAtTheAddressTheRgbwAndFadeRateReadsTimeOutAndCanBeTriedAgain()
        Using gw As New Gateway()
            ConnectLan()
            Dim lights As VALLATO.frmABLIGHT = OpenLights()
            Dim main As VALLATO.frmMainMDI = TheProgram.Main()
            Try
                Run(Sub() lights.addL.Value = 9)
                Dim rgbw As VALLATO.frmDALIdimmerRGBW = main.DALIdimmerRGBW
                Click(lights.btnDimmerRGBWConf)
                ' The read ends with the time-out text and re-enables the reload button, so the
                ' read can be started again.
                Assert.True(WaitUntil(Function() rgbw.lblDALIdimmerMessage.Text.StartsWith("Connection Time out") And rgbw.btnReloadDimConf.Enabled))
                Dim fade As VALLATO.frmDALIfadeRate = main.DALIfadeRate
                Click(lights.btnGroupFadeRateConf)
                ' The fade-rate dialog times out in the same way, and its panel becomes usable
                ' again.
                Assert.True(WaitUntil(Function() fade.lblDALIFadeRateMessage.Text.StartsWith("Connection Time out") And fade.pnlDALIFadeRate.Enabled))
            Finally
                CloseLights(lights)
            End Try
        End Using
    End Sub
#End Region

#Region "53AB-DIM groups"
    Private Shared Function OpenDimmerGroups(ByVal high As Integer, ByVal low As Integer) As VALLATO.frmNewDimmer
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' The groups window is opened from the main menu each time; high and low give the dimmer's
        ' address.
        Run(Sub() main.GestioneGruppi53ABDIMToolStripMenuItem.PerformClick())
        Run(Sub()
                main.ABDIMgroups.addH.Value = high
                main.ABDIMgroups.addL.Value = low
            End Sub)
        Return main.ABDIMgroups
    End Function

    Private Shared Function CheckedGroups(ByVal dimmer As VALLATO.frmNewDimmer) As String
        ' The group boxes are named CheckBox01 to CheckBox16, with two digits. The result lists
        ' the ticked numbers joined by spaces, for example "1 3 10".
        Return Eval(Function() String.Join(" ", Enumerable.Range(1, 16).Where(Function(g) CType(dimmer.Controls.Find("CheckBox" & g.ToString("00"), True)(0), CheckBox).Checked)))
    End Function

    <Fact>
    Public Sub TheDimmerGroupsAreWrittenAndReadBack()
        Using gw As New Gateway()
            ConnectLan()
            Dim dimmer As VALLATO.frmNewDimmer = OpenDimmerGroups(8, 1)
            Try
                Run(Sub()
                        dimmer.CheckBox01.Checked = True
                        dimmer.CheckBox03.Checked = True
                        dimmer.CheckBox10.Checked = True
                    End Sub)
                Click(dimmer.btnWrite)
                ' Groups 1, 3 and 10 become bits 0, 2 and 9, which make 0x0205 as logged by the
                ' gateway.
                Assert.True(WaitUntil(Function() gw.Output.Contains("groups 0205")))

                ' Opening the window again clears its boxes. The empty result next proves that the
                ' read, not leftover ticks, restores 1 3 10.
                OpenDimmerGroups(8, 1)
                Assert.Equal("", CheckedGroups(dimmer))
                Click(dimmer.btnRead)
                Assert.Equal("1 3 10", CheckedGroups(dimmer))

                ' The slave's groups are another table.
                Run(Sub() dimmer.cmbMasterSlave.SelectedIndex = 1)
                Click(dimmer.btnRead)
                Assert.Equal("", CheckedGroups(dimmer))
            Finally
                Run(Sub() dimmer.btnCloseW.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WithoutADimmerAtTheAddressTheReadSaysNoAnswer()
        Using gw As New Gateway()
            ConnectLan()
            Dim dimmer As VALLATO.frmNewDimmer = OpenDimmerGroups(8, 9)
            Try
                ' Post is used so the test can watch the no-answer label while the read is still
                ' waiting.
                Post(Sub() dimmer.btnRead.PerformClick())
                Assert.True(WaitUntil(Function() dimmer.lblNoAnswer.Visible))
                ' The label shows only for a while, and no group is ticked afterwards.
                Assert.True(WaitUntil(Function() Not dimmer.lblNoAnswer.Visible))
                Assert.Equal("", CheckedGroups(dimmer))
            Finally
                Run(Sub() dimmer.btnCloseW.PerformClick())
                DisconnectLan()
            End Try
        End Using
    End Sub
#End Region

#Region "ABT4R2 instruction pictures"
    <Fact>
    Public Sub TheAbt4r2InstructionPicturesShowWhenSuchADeviceAnswersARead()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' The picture table belongs to the main window and is checked after a device in
        ' programming mode has been read.
        Dim table As VALLATO.frmABT4R2 = main.DeviceImageTable
        Try
            Using gw As New Gateway()
                ConnectLan()
                ' With the default gateway, the device in programming mode is an ABT4R2 whose code
                ' shows as 0424. Its read opens the table with its picture and text lines.
                ReadTheDeviceInProgrammingMode()
                Assert.Equal("0424", Eval(Function() main.details.lblUABC.Text))
                Assert.True(Eval(Function() table.Visible And table.pnlImageABT4R2.Visible And table.pboxImageABT4R2.Image IsNot Nothing))
                Assert.Equal(LanguageText(557) & " " & LanguageText(556), Eval(Function() table.lblABT4R2ActualConfig.Text & " " & table.lblABT4R2InfoLine3.Text))
                DisconnectLan()
            End Using

            ' Another device in programming mode hides them.
            Using gw As New Gateway(InProgrammingMode("53AB-LIGHT2"))
                ConnectLan()
                ReadTheDeviceInProgrammingMode()
                Assert.Equal("0044", Eval(Function() main.details.lblUABC.Text))
                Assert.False(Eval(Function() table.Visible))
            End Using
        Finally
            Run(Sub()
                    ' The programming frame is closed only if it is still open, and the table is
                    ' hidden, so later tests start without them.
                    If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick()
                    table.Hide()
                End Sub)
            DisconnectLan()
        End Try
    End Sub
#End Region

End Class
