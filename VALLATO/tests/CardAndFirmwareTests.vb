Imports System.IO

''' <summary>
''' Hotel cards and the card wizard (the LibScralb stand-in's reader), the firmware container
''' (frmAveTools) and the firmware upgrade over the bus (frmFwUpgrade, the bus stand-in).
''' </summary>
Public Class CardAndFirmwareTests

    ' Guest card: serial 12345678, plant 1234, sub-plant 2, floor 3, room 5, guest 7, no dates,
    ' common areas 1-2, pay area 1 with 10 credits until 31/12/2026.
    Private Shared ReadOnly GuestCard As UInteger() = Card(0, &H12345678UI, 3, &H12041234UI, 4, &H1020007UI, 5, &HFFFFFFFFUI, 6, &HFFFFFFFFUI,
                                                            8, &HFFFFFFFFUI, 18, &H3UI, 24, &H2612310AUI)

    ''' <summary>
    ''' Looks up a status text the same way the program does, on its own thread through Eval, so
    ''' every wait below compares against the text in whatever language is currently set.
    ''' </summary>
    Private Function StatusText(ByVal id As Integer) As String
        Return Eval(Function() TheProgram.Main().getLanguageText(id, 255))
    End Function

    ''' <summary>Takes the card off the reader and puts another one on, waiting for the page to see both.</summary>
    Private Sub SwapCard(ByVal page As VALLATO.frmGestioneCard, ByVal words As UInteger())
        ' Waiting for status 893 between removing the card and putting the new one makes sure the
        ' page has noticed the empty reader, so the next read cannot return the card that was just
        ' taken away.
        File.Delete(CardFile)
        Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(893)))
        PutCard(words)
        Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(892)))
    End Sub

#Region "Hotel cards"

    ''' <summary>
    ''' Reads the guest card, checks each field on the page, edits four of them, writes the card,
    ''' and reads it again to show that the edits went onto the card and not only onto the page.
    ''' </summary>
    <Fact>
    Public Sub AGuestCardIsReadEditedWrittenAndReadBackChanged()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmGestioneCard = main.gestioneCard
        PutCard(GuestCard)
        ConnectCardReader()
        Try
            Run(Sub() main.GestioneCartaToolStripMenuItem.PerformClick())
            ReadCard(page)
            ' Status 895 appears only once the read has finished, so the field checks below never
            ' see a half-filled page.
            Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(895)))
            Assert.Equal({"Guest", "1234", "12345678", "02", "03", "005", "0007", "10"},
                         Eval(Function() {page.lblCardType.Text, page.txtPlant.Text, page.lblSerialNumber.Text, page.txtSubPlantNumber.Text,
                                          page.txtFloorNumber.Text, page.txtRoomNumber.Text, page.txtGuestNr.Text, page.txtAreaComCR1.Text}))
            ' Word 18 is 3 on the guest card, so bits 0 and 1 set common areas 1 and 2 and leave
            ' area 5 clear.
            Assert.True(Eval(Function() page.chkAreeComGuest1.Checked And page.chkAreeComGuest2.Checked And Not page.chkAreeComGuest5.Checked))
            Assert.Equal(New Date(2026, 12, 31), Eval(Function() page.datePkrAreaComS1.Value.Date))

            Run(Sub()
                    page.txtGuestNr.Text = "0012"
                    page.txtRoomNumber.Text = "010"
                    page.chkAreeComGuest5.Checked = True
                    page.txtAreaComCR1.Text = "25"
                End Sub)
            Click(page.btnWriteCard)
            Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(898)))
            Dim words As UInteger() = CardOnReader()
            ' Traced from the edits: the guest number "0012" replaces the low four hex digits of
            ' word 4 (0007 becomes 0012), and ticking area 5 adds bit 4 to word 18 (3 becomes
            ' 0x13). The credit in the low byte of word 24 is binary, so 0x0A showed as "10" and
            ' 25 is written as 25. Word 3 has to change from 0x12041234 to 0x12091234 for the room
            ' edit.
            Assert.Equal({&H12345678UI, &H12091234UI, &H1020012UI, &H13UI, 25UI}, {words(0), words(3), words(4), words(18), words(24) And &HFFUI})

            ReadCard(page)
            ' The guest number changes only when the second read lands, so it works as the signal
            ' that the re-read is complete.
            Assert.True(WaitUntil(Function() page.txtGuestNr.Text = "0012"))
            Assert.Equal({"010", "25"}, Eval(Function() {page.txtRoomNumber.Text, page.txtAreaComCR1.Text}))
            Assert.True(Eval(Function() page.chkAreeComGuest5.Checked))
        Finally
            ' Closing the page and releasing the reader in Finally lets later tests open both
            ' again, even after a failed assert.
            Run(Sub() page.btnCloseW.PerformClick())
            DisconnectCardReader()
        End Try
    End Sub

    ''' <summary>
    ''' Each card type shows its own layout; a staff card and a master card are changed and written
    ''' back in their own words, and a card read after another keeps none of its credits.
    ''' </summary>
    <Fact>
    Public Sub EachCardTypeShowsItsLayoutAndWritesItsOwnFields()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim page As VALLATO.frmGestioneCard = main.gestioneCard
        ConnectCardReader()
        Try
            Run(Sub() main.GestioneCartaToolStripMenuItem.PerformClick())
            ' type, name shown, guest room data, staff data, master data
            Dim layouts As Object()() = {
                New Object() {&H0UI, "Unknow", False, False, False},
                New Object() {&H81UI, "Guest", True, False, False},
                New Object() {&H5UI, "Super Guest", True, False, False},
                New Object() {&H3UI, "Maintenance", False, True, False},
                New Object() {&H4UI, "Passe Partout", False, True, False},
                New Object() {&H7UI, "Sub-Master", True, False, True},
                New Object() {&H8UI, "Eraser", False, False, False}}
            For Each layout As Object() In layouts
                ' The card type sits in the top byte of word 4, so shifting each type left by 24
                ' bits builds a card that differs only in its type, for example 0x81 becomes
                ' 0x81000000.
                SwapCard(page, Card(0, &HCAFEUI, 3, &H5678UI, 4, CUInt(layout(0)) << 24))
                ReadCard(page)
                ' The type name goes in as the assert message, so a failure names the layout that
                ' went wrong. "Unknow" is spelt exactly as the page shows it.
                Assert.True(WaitUntil(Function() page.lblCardType.Text = CStr(layout(1))), CStr(layout(1)))
                Assert.Equal({layout(2), layout(3), layout(4)}, Eval(Function() New Object() {page.grpGuestRoomData.Visible, page.grpPersonale.Visible, page.grpMasterCard.Visible}))
            Next

            ' A chambermaid card after a guest card with credits: sub-plants 1-2, floors 1, 3
            ' and 9, common areas 1 and 6, service rooms 17-18.
            SwapCard(page, GuestCard)
            ReadCard(page)
            Assert.True(WaitUntil(Function() page.txtAreaComCR1.Text = "10"))
            ' 0x105 in word 13 sets bits 0, 2 and 8, which are floors 1, 3 and 9. In word 18, 0x21
            ' gives common areas 1 and 6, and 0x3 in bits 16 and up gives the two service rooms.
            SwapCard(page, Card(0, &HBEEFUI, 3, &H5678UI, 4, &H2030000UI, 13, &H105UI, 18, &H30021UI))
            ReadCard(page)
            Assert.True(WaitUntil(Function() page.lblCardType.Text = "Chambermaid"))
            Assert.Equal({True, True, False, True, True, True, True}, Eval(Function() {page.chkSubPlant01.Checked, page.chkSubPlant02.Checked, page.chkSubPlant03.Checked,
                                                                                     page.chkZone03.Checked, page.chkZone09.Checked, page.chkAreeComService06.Checked, page.chkServiceRoom02.Checked}))
            ' The credit box is empty after the chambermaid card, so the guest card's 10 credits
            ' did not carry over to the next card read.
            Assert.Equal("", Eval(Function() page.txtAreaComCR1.Text))
            Run(Sub()
                    page.chkSubPlant03.Checked = True
                    page.chkZone02.Checked = True
                    page.chkServiceRoom03.Checked = True
                End Sub)
            Click(page.btnWriteCard)
            Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(898)))
            Dim words As UInteger() = CardOnReader()
            ' Each tick adds one bit to the word that was read: sub-plant 3 turns 0x03 into 0x07
            ' in word 4, zone 2 turns 0x105 into 0x107, and service room 3 turns 0x30021 into
            ' 0x70021. Word 24 is written as 0, with no credit left over from the guest card.
            Assert.Equal({&H2070000UI, &H107UI, &H70021UI, 0UI}, {words(4), words(13), words(18), words(24)})

            ' A master card: 12 common areas, 4 pay areas; the user leaves the common areas empty.
            SwapCard(page, Card(0, &HCAFEUI, 3, &H1029ABCUI, 4, &H6010001UI, 5, &H3000011UI))
            ReadCard(page)
            Assert.True(WaitUntil(Function() page.lblCardType.Text = "Master"))
            Assert.Equal({"9ABC", "12", "04", "03"}, Eval(Function() {page.txtPlant.Text, page.txtAreaCom.Text, page.txtPayAccess.Text, page.txtRoomNumber.Text}))
            ' Focus moves from box to box because the page fixes up each value when its box is
            ' left. Without the later Focus calls, the empty common areas and the bare "2" would
            ' never be padded or replaced.
            Run(Sub()
                    page.txtAreaCom.Focus()
                    page.txtAreaCom.Text = ""
                    page.txtPayAccess.Focus()
                    page.txtPayAccess.Text = "2"
                    page.txtRoomNumber.Focus()
                End Sub)
            ' Leaving the common-area box empty puts "01" back, and the pay access "2" comes out
            ' as "02".
            Assert.Equal({"01", "02"}, Eval(Function() {page.txtAreaCom.Text, page.txtPayAccess.Text}))
            Click(page.btnWriteCard)
            Assert.True(WaitUntil(Function() page.lblCardProgrammingStatus.Text = StatusText(898)))
            Assert.Equal(&H1000000UI, CardOnReader()(5))
        Finally
            Run(Sub() page.btnCloseW.PerformClick())
            DisconnectCardReader()
        End Try
    End Sub

#End Region

#Region "Card wizard"

    <Fact>
    Public Sub TheWizardReadsTheCardAndWritesItBackOnlyAfterTheServiceLogin()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim wizard As VALLATO.frmCardWizard = main.cardWizard
        ' The login flags and the write button's state are shared with other tests. They are saved
        ' here and put back in Finally, so forcing a logged-out wizard does not leak into the rest
        ' of the run.
        Dim loggedBefore As Boolean() = Eval(Function() {main.LoggedAveUser, main.LoggedAlblUser, wizard.btnWriteCard.Enabled})
        Run(Sub()
                main.LoggedAveUser = False
                main.LoggedAlblUser = False
                wizard.btnWriteCard.Enabled = False
            End Sub)
        PutCard(GuestCard)
        ConnectCardReader()
        Try
            Run(Sub() main.CardWizardToolStripMenuItem.PerformClick())
            Click(wizard.btnReadCard)
            Assert.True(WaitUntil(Function() wizard.grpStep2.Visible))
            ' Row 4, column 2 of the grid holds word 4 as eight hex digits, so 0x1020007 shows as
            ' "01020007".
            Assert.Equal("01020007", Eval(Function() CStr(wizard.dgvWords.Rows(4).Cells(2).Value)))

            ' A word that is no hex number is not taken.
            Assert.False(Eval(Function()
                                  wizard.dgvWords.CurrentCell = wizard.dgvWords.Rows(3).Cells(2)
                                  wizard.dgvWords.BeginEdit(True)
                                  wizard.dgvWords.EditingControl.Text = "XYZ"
                                  Return wizard.dgvWords.EndEdit()
                              End Function))
            Run(Sub()
                    ' CancelEdit drops the refused text before a valid word is set. Otherwise the
                    ' grid stays stuck in the failed edit.
                    wizard.dgvWords.CancelEdit()
                    wizard.dgvWords.Rows(4).Cells(2).Value = "01020009"
                End Sub)

            Click(wizard.btnNext)
            Assert.True(Eval(Function() wizard.grpStep3.Visible And Not wizard.btnWriteCard.Enabled))
            ' The "AveAlb" password unlocks card writing, which is why the write button turns on
            ' only after this login.
            LogIn("AveAlb")
            Assert.True(Eval(Function() wizard.btnWriteCard.Enabled))
            Click(wizard.btnWriteCard)
            Assert.True(WaitUntil(Function() wizard.lblCardProgrammingStatus.Text = StatusText(898)))
            Assert.Equal(&H1020009UI, CardOnReader()(4))

            ' Going back two steps, blanking the cell and reading again shows that "01020009"
            ' comes back from the card itself, not from text left in the grid.
            Click(wizard.btnBack)
            Click(wizard.btnBack)
            Run(Sub() wizard.dgvWords.Rows(4).Cells(2).Value = "")
            Click(wizard.btnReadCard)
            Assert.True(WaitUntil(Function() CStr(wizard.dgvWords.Rows(4).Cells(2).Value) = "01020009"))
        Finally
            Run(Sub()
                    wizard.btnCloseW.PerformClick()
                    main.LoggedAveUser = loggedBefore(0)
                    main.LoggedAlblUser = loggedBefore(1)
                    wizard.btnWriteCard.Enabled = loggedBefore(2)
                End Sub)
            DisconnectCardReader()
        End Try
    End Sub

#End Region

#Region "Firmware container"

    <Fact>
    Public Sub TwoPartitionFilesMakeAnAvefwFileAndAMissingOneIsNamed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim tools As VALLATO.frmAveTools = main.aveTools
        ' The same folder is reused by FirmwareFile, and it is created again if it is missing, so
        ' the tests do not depend on the order they run in.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(TestFiles, "VALLATO.Tests.avefw")).FullName
        Dim part1 As String = Path.Combine(folder, "p1.bin"), part2 As String = Path.Combine(folder, "p2.bin"), result As String = Path.Combine(folder, "reader.avefw")
        File.WriteAllBytes(part1, {1, 2, 3, 4, 5})
        File.WriteAllBytes(part2, {9, 8, 7})
        ServiceLogin()
        Run(Sub() main.AveToolsToolStripMenuItem.PerformClick())
        Try
            Run(Sub()
                    tools.txbAveToolsUABC.Text = "002A"
                    tools.txbAveToolsFwVersionMajor.Text = "01"
                    tools.txbAveToolsFwVersionMinor.Text = "13"
                    tools.upDownAveToolsHwVersion.Value = 1
                End Sub)
            ' Each click is posted rather than run, because the file dialog it opens is modal and
            ' would block the program's thread until AnswerFileDialog fills it in.
            For Each pick As KeyValuePair(Of Button, String) In {New KeyValuePair(Of Button, String)(tools.bttAveToolsFwUpgradePartition1, part1),
                                                                  New KeyValuePair(Of Button, String)(tools.bttAveToolsFwUpgradePartition2, part2),
                                                                  New KeyValuePair(Of Button, String)(tools.bttAveToolsFwUpgradeDestinationPath, result)}
                Post(Sub() pick.Key.PerformClick())
                AnswerFileDialog(pick.Value)
            Next
            Click(tools.bttAveToolsCreateUpgradeFile)
            Assert.Equal("OK", Eval(Function() tools.lblAveToolsFwCreationResult.Text))
            ' The header is 50 ASCII bytes: 23 characters of UABC, version and other fields, the
            ' hardware digit "1", 25 "F"s and a line feed. After it come partition 1's five bytes
            ' and partition 2's three bytes, back to back.
            Dim header As String = "AVEFW002A01132000000005" & "1" & New String("F"c, 25) & vbLf
            Assert.Equal(Text.Encoding.ASCII.GetBytes(header).Concat(New Byte() {1, 2, 3, 4, 5, 9, 8, 7}), File.ReadAllBytes(result))

            File.Delete(part1)
            Click(tools.bttAveToolsCreateUpgradeFile)
            Assert.Equal("FILEFW1 MISSING", Eval(Function() tools.lblAveToolsFwCreationResult.Text))
            ' Partition 1 is written back, with one byte, before partition 2 is deleted, so the
            ' second message shows that each missing file is named on its own.
            File.WriteAllBytes(part1, {1})
            File.Delete(part2)
            Click(tools.bttAveToolsCreateUpgradeFile)
            Assert.Equal("FILEFW2 MISSING", Eval(Function() tools.lblAveToolsFwCreationResult.Text))
        Finally
            Run(Sub() tools.bttAveToolsExit.PerformClick())
        End Try
    End Sub

#End Region

#Region "Firmware upgrade over the bus"

    ' The card reader 44xAB-LE (no UID) in programming mode, and a 53AB-LIGHT2.
    Private Shared ReadOnly UpgradeDevices As String =
        "name=Lettore addr=91 family=7 uabc=002A fw=12 prog=1 body=01010591010000000000" & vbLf &
        "name=53AB-LIGHT2 addr=C1 family=3 uabc=0044 uid=1A09 fw=02 body=010102C1011003" & vbLf

    ''' <summary>An AVEFW file as the firmware container makes it.</summary>
    Private Function FirmwareFile(ByVal uabc As String, ByVal hardwareRevision As Integer, ByVal partitionLength As Integer, Optional ByVal fwType As Integer = 2) As String
        Dim folder As String = Directory.CreateDirectory(Path.Combine(TestFiles, "VALLATO.Tests.avefw")).FullName
        Dim part1 As String = Path.Combine(folder, "p1.bin"), part2 As String = Path.Combine(folder, "p2.bin")
        ' The file name is built from every parameter, so each variant gets its own file and
        ' cannot be mistaken for one made earlier.
        Dim name As String = Path.Combine(folder, uabc & "-" & hardwareRevision & "-" & partitionLength & "-" & fwType & ".avefw")
        File.WriteAllBytes(part1, Enumerable.Range(0, partitionLength).Select(Function(i) CByte(i * 7 And 255)).ToArray())
        ' Partition 2 is 9 bytes longer than partition 1. With a length of 50 it is 59 bytes,
        ' which is how the gateway's report tells which partition was sent.
        File.WriteAllBytes(part2, Enumerable.Range(0, partitionLength + 9).Select(Function(i) CByte(i * 13 And 255)).ToArray())
        ' mergeFiles returns 0 when it has made the file, so any other value stops the test here.
        Assert.Equal(0, LibFileFirmwareMerge.AVEFirmwareCreator.mergeFiles(uabc, "01", "13", fwType, part1, part2, name, hardwareRevision))
        Return name
    End Function

    ''' <summary>Reads the device in programming mode and opens its upgrade page.</summary>
    Private Function OpenUpgradePage() As VALLATO.frmFwUpgrade
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ConnectLan()
        ' Its row opened and closed first, as between two devices: the close sets back the UID that the
        ' answers of a UID scan leave in the details panel for the next device read (this one has none).
        OpenCatalogueRow("002A")
        Run(Sub() main.modules.btnCloseFrame.PerformClick())
        ReadTheDeviceInProgrammingMode()
        ' The upgrade entry button shows only once the device has been read in programming mode,
        ' so both conditions are awaited together.
        Assert.True(WaitUntil(Function() main.details.lblUABC.Text = "002A" And main.modules.btnFwUpgradePageEntry.Visible))
        Click(main.modules.btnFwUpgradePageEntry)
        Assert.True(Eval(Function() main.fwUpgrade.Visible))
        Return main.fwUpgrade
    End Function

    Private Sub CloseUpgradePage(ByVal page As VALLATO.frmFwUpgrade)
        ' A transfer left waiting for the user's OK is ended first: its thread keeps the program alive.
        If Eval(Function() page.bFwUpgradeRunning) Then
            Click(page.btnFwUploadUpgradeAbort)
            ' The wait allows 20 seconds because the transfer thread stops only at its next step.
            WaitUntil(Function() Not page.bFwUpgradeRunning, 20000)
        End If
        Run(Sub() page.btnFwUplgradeDevProgExit.PerformClick())
        DisconnectLan()
    End Sub

    <Fact>
    Public Sub TheDeviceIsUpgradedToTheOtherPartitionAndChangedBack()
        TheProgram.Main()
        Dim devices As String = Path.Combine(TestFiles, "upgrade-devices.txt")
        File.WriteAllText(devices, UpgradeDevices)
        ' The device list goes to the gateway through a file named on its command line. Disposing
        ' the gateway at End Using stops it after the page is closed.
        Using gw As New Gateway("--devices """ & devices & """")
            ServiceLogin()
            Dim page As VALLATO.frmFwUpgrade = OpenUpgradePage()
            Try
                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                AnswerFileDialog(FirmwareFile("002A", 1, 50))
                Assert.True(WaitUntil(Function() page.txbFwUpgradeResult.Text = "File check Ok" And page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                ' The abort button's text turning to "Close" marks the end of the whole upgrade,
                ' which can take up to 40 seconds.
                Assert.True(WaitUntil(Function() page.btnFwUploadUpgradeAbort.Text = "Close", 40000))
                Assert.Equal("Change partition OK (Step3). Rebooting on P2", Eval(Function() page.lblFwUpgradeStatus.Text))
                ' The status line and the Close button stand inside the window.
                Assert.True(Eval(Function() page.ClientRectangle.Contains(page.lblFwUpgradeStatus.Bounds) And page.ClientRectangle.Contains(page.btnFwUploadUpgradeAbort.Bounds)))
                ' 59 bytes is the 50-byte partition plus the 9 extra bytes, so the device received
                ' partition 2's image. Firmware 13 is the minor version given to mergeFiles.
                Assert.Contains("image of 59 bytes in partition 2", gw.Output)
                Assert.Contains("runs partition 2, firmware 13", gw.Output)
                Click(page.btnFwUploadUpgradeAbort)
                Assert.True(WaitUntil(Function() Not page.bFwUpgradeRunning))

                ' The partition query has to run first, because the change-partition button only
                ' appears after it. The change then takes the device from partition 2 back to 1,
                ' with firmware 12 as listed in the device line.
                Click(page.btnGetPartionIndex)
                Assert.True(WaitUntil(Function() page.lblFwUpgradeStatus.Text = "Partition active: 2", 15000))
                Assert.True(WaitUntil(Function() page.btnChangePartion.Visible))
                Click(page.btnChangePartion)
                Assert.True(WaitUntil(Function() page.lblFwUpgradeStatus.Text = "New Partition active: 1", 20000))
                Assert.Contains("runs partition 1, firmware 12", gw.Output)
            Finally
                CloseUpgradePage(page)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A file of one image (type 1) is sent without a partition query: the device's stop answer ends
    ''' the transfer and the device runs the image.
    ''' </summary>
    <Fact>
    Public Sub AOneImageFileIsUpgradedWithoutAPartitionQuery()
        TheProgram.Main()
        Dim devices As String = Path.Combine(TestFiles, "upgrade-devices.txt")
        File.WriteAllText(devices, UpgradeDevices)
        Using gw As New Gateway("--devices """ & devices & """")
            Dim page As VALLATO.frmFwUpgrade = OpenUpgradePage()
            Try
                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                AnswerFileDialog(FirmwareFile("002A", 1, 50, 1))
                Assert.True(WaitUntil(Function() page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                Assert.True(WaitUntil(Function() page.btnFwUploadUpgradeAbort.Text = "Close", 40000))
                Assert.Equal("Change partition OK (Step3). Rebooting on P2", Eval(Function() page.lblFwUpgradeStatus.Text))
                Assert.Contains("image of 50 bytes in partition 2", gw.Output)
                Assert.Contains("runs partition 2, firmware 13", gw.Output)
            Finally
                CloseUpgradePage(page)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A file for another device is refused at once, one for another hardware revision before the
    ''' transfer, and a transfer stopped by the user leaves the device on its partition.
    ''' </summary>
    <Fact>
    Public Sub AnUpgradeIsRefusedForAnotherDeviceOrHardwareAndStopsOnAbort()
        TheProgram.Main()
        Dim devices As String = Path.Combine(TestFiles, "upgrade-devices.txt")
        File.WriteAllText(devices, UpgradeDevices)
        Using gw As New Gateway("--devices """ & devices & """")
            Dim page As VALLATO.frmFwUpgrade = OpenUpgradePage()
            Try
                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                AnswerFileDialog(FirmwareFile("0044", 1, 50))
                ' A UABC that does not match is caught when the file is chosen, so the upgrade
                ' button never appears.
                Assert.True(WaitUntil(Function() page.txbFwUpgradeResult.Text = "File Error: UABC incoerence between file selected (0044) and device opened (002A)"))
                Assert.False(Eval(Function() page.btnFwUpgrade.Visible))

                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                ' A file with hardware revision 2 passes the file check. The device reports
                ' revision 1 only once the transfer starts, so the refusal comes as a status line
                ' after the click.
                AnswerFileDialog(FirmwareFile("002A", 2, 50))
                Assert.True(WaitUntil(Function() page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                Assert.True(WaitUntil(Function() page.lblFwUpgradeStatus.Text = "HW revision Mismatch (Device rev 1, File rev 2 )", 20000))
                Click(page.btnFwUploadUpgradeAbort)
                Assert.True(WaitUntil(Function() Not page.bFwUpgradeRunning))

                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                ' Partitions of 2000 bytes make the transfer long enough to abort partway through,
                ' after at least five chunks have been acknowledged.
                AnswerFileDialog(FirmwareFile("002A", 1, 2000))
                Assert.True(WaitUntil(Function() page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                ' The chunks the device took (the page's counters are not read: on Mono a label first shown
                ' by an earlier transfer's thread takes no more updates).
                Assert.True(WaitUntil(Function() Text.RegularExpressions.Regex.Matches(gw.Output, "<- ABM\|78\w{8}46434B").Count >= 5, 20000))
                Click(page.btnFwUploadUpgradeAbort)
                Assert.True(WaitUntil(Function() Not page.bFwUpgradeRunning))
                Assert.True(Eval(Function() page.btnIChooseFwUpgradeFile.Visible And Not page.btnFwUploadUpgradeAbort.Visible))
                Assert.True(WaitUntil(Function() gw.Output.Contains("464B4F"))) ' FKO, the abort
                ' No "runs partition" line appears, so the aborted transfer left the device on the
                ' partition it was already running.
                Assert.DoesNotContain("runs partition", gw.Output)
            Finally
                CloseUpgradePage(page)
            End Try
        End Using
    End Sub

    ''' <summary>A device that refuses the first start of a transfer gets it again in the same layout.</summary>
    <Fact>
    Public Sub AStartTheDeviceRefusesIsResentInItsProtocol()
        TheProgram.Main()
        Dim devices As String = Path.Combine(TestFiles, "upgrade-devices-fcw.txt")
        ' The extra "fcw=1" on the device line makes the device refuse the first start.
        File.WriteAllText(devices, UpgradeDevices.Replace("prog=1", "prog=1 fcw=1"))
        Using gw As New Gateway("--devices """ & devices & """")
            Dim page As VALLATO.frmFwUpgrade = OpenUpgradePage()
            Try
                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                AnswerFileDialog(FirmwareFile("002A", 1, 50))
                Assert.True(WaitUntil(Function() page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                ' At least two start frames have to appear before their layout is checked.
                Assert.True(WaitUntil(Function() Text.RegularExpressions.Regex.Matches(gw.Output, "<- ABM\|78\w{8}465354").Count >= 2, 20000))
                ' Both starts in the layout of protocol 3 (17 bytes: length byte 10).
                Assert.Equal(2, Text.RegularExpressions.Regex.Matches(gw.Output, "<- ABM\|7810\w{6}465354").Count)
            Finally
                CloseUpgradePage(page)
            End Try
        End Using
    End Sub

    ''' <summary>A transfer the device aborts ends at the user's OK: no more chunks go out.</summary>
    <Fact>
    Public Sub ATransferTheDeviceAbortsEndsAtTheUsersOk()
        TheProgram.Main()
        Dim devices As String = Path.Combine(TestFiles, "upgrade-devices-abort.txt")
        ' "fwabort=5" on the device line makes the device abort the transfer, and exactly five
        ' chunk frames are expected in the output.
        File.WriteAllText(devices, UpgradeDevices.Replace("prog=1", "prog=1 fwabort=5"))
        Using gw As New Gateway("--devices """ & devices & """")
            Dim page As VALLATO.frmFwUpgrade = OpenUpgradePage()
            Try
                Post(Sub() page.btnIChooseFwUpgradeFile.PerformClick())
                AnswerFileDialog(FirmwareFile("002A", 1, 2000))
                Assert.True(WaitUntil(Function() page.btnFwUpgrade.Visible))
                Click(page.btnFwUpgrade)
                Assert.True(WaitUntil(Function() page.lblFwUpgradeStatus.Text = "ERROR FROM MICROCONTROLLER" And page.btnFwUploadUpgradeAbort.Text = "OK", 20000))
                Click(page.btnFwUploadUpgradeAbort)
                Assert.True(WaitUntil(Function() Not page.bFwUpgradeRunning))
                ' The count is exactly 5, matching the value set on the device line, so no chunk
                ' went out after the device aborted and the user clicked OK.
                Assert.Equal(5, Text.RegularExpressions.Regex.Matches(gw.Output, "<- ABM\|78\w{8}46434B").Count)
            Finally
                CloseUpgradePage(page)
            End Try
        End Using
    End Sub

#End Region

End Class
