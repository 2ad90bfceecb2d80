Imports System.IO

''' <summary>
''' Plant discovery (Funzioni Avanzate > Recupera configurazione impianto, frmDiscover) on the
''' bus stand-in: a scan of the ticked families, the UID scan, stop, the list saved as .acp. A full
''' scan takes minutes, so the scans here tick one family.
''' </summary>
Public Class DiscoveryTests

    ''' <summary>Opens the discovery window with an empty list and, unless complete, only the given family ticked.</summary>
    Private Shared Function OpenDiscovery(ByVal complete As Boolean, Optional ByVal family As String = "") As VALLATO.frmDiscover
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim discover As VALLATO.frmDiscover = main.discover
        Run(Sub()
                main.ListaImpiantoMnu.PerformClick()
                discover.tsmClear.PerformClick()
                discover.rbComplete.Checked = complete
                discover.rbPartial.Checked = Not complete
                For Each box As CheckBox In discover.pnlPartial.Controls.OfType(Of CheckBox)()
                    box.Checked = (box.Name = "chkTipo" & family)
                Next
            End Sub)
        Return discover
    End Function

    <Fact>
    Public Sub APartialScanListsTheDevicesOfTheTickedFamilyAndTheListIsSavedAsAcp()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim discover As VALLATO.frmDiscover = OpenDiscovery(False, "3")
                Post(Sub() discover.tsmStartSearch.PerformClick())
                Assert.True(WaitUntil(Function() Not discover.tsmStartSearch.Enabled))
                ' The program gives each of the family's 240 addresses 100 ms: on a busy machine over a minute.
                Assert.True(WaitUntil(Function() discover.tsmStartSearch.Enabled, 180000))

                Dim found As String() = Rows(discover.lstPlantDevices)
                Assert.Equal({" [ 03 ] [ TIPO 3 ] ",
                              " +-- [ ADD: C1 ] [ 53AB-LIGHT2 ] [ FW AVE 2.32 - FW DALI 1 ] [ RAW: 180A01C10302010220F814 ]",
                              " ...... Dispositivi trovati: 1 TIPO 3 ...... ",
                              " [ Ricerca interrotta ] "}, found)
                ' Family 3 is probed address by address, the scan framed by the gateway's halt and run
                ' (the run, sent as the scan ends, is in the stand-in's output once a link check after it is).
                CheckLink(gw)
                Assert.Equal(239, gw.Output.Split(ControlChars.Lf).Count(Function(l) l.Contains("<- ABM|18")))
                Assert.Equal(1, TimesTaken(gw, "ABR|HLT"))
                Assert.Equal(1, TimesTaken(gw, "ABR|RUN"))

                Dim saved As String = Path.Combine(TestFiles, "vallato-" & Guid.NewGuid().ToString("N") & ".acp")
                Post(Sub() discover.tsmSave.PerformClick())
                AnswerFileDialog(saved)
                Dim border As String = "+-------------------------------------------------------------------------------------+"
                Assert.Equal({border, "|                          A V E B U S   D E V I C E   I T E M S                      |", border,
                              border, found(0), border, found(1), found(2), border, found(3), border, border},
                             File.ReadAllLines(saved))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AScanOfFamily6SendsBothProbeForms()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim discover As VALLATO.frmDiscover = OpenDiscovery(False, "6")
                Post(Sub() discover.tsmStartSearch.PerformClick())
                Assert.True(WaitUntil(Function() Not discover.tsmStartSearch.Enabled))
                Assert.True(WaitUntil(Function() discover.tsmStartSearch.Enabled, 120000))
                CheckLink(gw)
                ' Each of the 15 groups is probed once with the short frame and once with the long one.
                Assert.Equal(15, gw.Output.Split(ControlChars.Lf).Count(Function(l) l.Contains("<- ABM|1806F")))
                Assert.Equal(15, gw.Output.Split(ControlChars.Lf).Count(Function(l) l.Contains("<- ABM|1807F")))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsAScanWithinTheFamilyBeingScanned()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim discover As VALLATO.frmDiscover = OpenDiscovery(True)
                Post(Sub() discover.tsmStartSearch.PerformClick())
                Assert.True(WaitUntil(Function() discover.lstPlantDevices.Items.Count = 1))
                Run(Sub() discover.tsmStopSearch.PerformClick())
                Assert.True(WaitUntil(Function() discover.tsmStartSearch.Enabled, 10000))
                Assert.Equal({" [ 03 ] [ TIPO 3 ] ", " [ Ricerca interrotta ] "}, Rows(discover.lstPlantDevices))
                CheckLink(gw)
                Assert.Equal(1, TimesTaken(gw, "ABR|RUN"))
                Assert.False(Eval(Function() discover.tsmStopSearch.Enabled))

                ' Move and Remove act on the row chosen as the scan ends, the marker row, and follow it.
                Run(Sub()
                        discover.tsmMoveUp.PerformClick()
                        discover.tsmMoveUp.PerformClick()
                    End Sub)
                Assert.Equal({" [ Ricerca interrotta ] ", " [ 03 ] [ TIPO 3 ] "}, Rows(discover.lstPlantDevices))
                Run(Sub()
                        discover.tsmMoveDown.PerformClick()
                        discover.tsmMoveDown.PerformClick()
                    End Sub)
                Assert.Equal({" [ 03 ] [ TIPO 3 ] ", " [ Ricerca interrotta ] "}, Rows(discover.lstPlantDevices))
                Run(Sub()
                        discover.tsmRemove.PerformClick()
                        discover.tsmRemove.PerformClick()
                    End Sub)
                Assert.Empty(Rows(discover.lstPlantDevices))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AUidScanListsTheDevicesOfTheTickedFamilyThatHaveAUid()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim discover As VALLATO.frmDiscover = OpenDiscovery(False, "3")
                Post(Sub() discover.tsmStartSearchUid.PerformClick())
                Assert.True(WaitUntil(Function() Not discover.tsmStartSearchUid.Enabled))
                Assert.True(WaitUntil(Function() discover.tsmStartSearchUid.Enabled, 30000))

                ' The UID information request to every device of family 3, each answering with its UID.
                Assert.Equal(1, TimesTaken(gw, "ABM|680BFF013040FFFF0100F9EB"))
                Assert.Equal({" [ 03 ] [ TIPO 3 ] ",
                              "+-- [ ADD: 21 ] [ UABC: 0424 ] [ TYPE: 442ABT4R2-2R V1    ][ UID: 1A01 ] [ REV. 23 ] ",
                              "+-- [ ADD: C1 ] [ UABC: 0044 ] [ TYPE: 53AB-LIGHT2        ][ UID: 1A09 ] [ REV. 2 ] ",
                              " ...... Dispositivi trovati: 2 TIPO 3 ...... ",
                              " [ Ricerca interrotta ] "}, Rows(discover.lstPlantDevices))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AUidScanListsADeviceWhoseBusCodeIsNotInTheCatalogue()
        TheProgram.Main()
        Using gw As New Gateway(DevicesChanged("unknown-uabc", Function(line) line.Replace("uabc=0044", "uabc=0FFF")))
            ConnectLan()
            Try
                Dim discover As VALLATO.frmDiscover = OpenDiscovery(False, "3")
                Post(Sub() discover.tsmStartSearchUid.PerformClick())
                Assert.True(WaitUntil(Function() Not discover.tsmStartSearchUid.Enabled))
                Assert.True(WaitUntil(Function() discover.tsmStartSearchUid.Enabled, 30000))
                Assert.Contains("+-- [ ADD: C1 ] [ UABC: 0FFF ] [ TYPE: --                 ][ UID: 1A09 ] [ REV. 2 ] ", Rows(discover.lstPlantDevices))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

End Class
