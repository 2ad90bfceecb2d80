Imports System.IO

''' <summary>
''' The bus sniffer (Funzioni Avanzate > Frame circolanti su bus, frmMessages): the frames of a
''' read from the bus stand-in, decoded; its filters and legend; the list saved as text; one frame
''' sent again, and sent continuously until stopped.
''' </summary>
Public Class SnifferTests

    Private Const Request As String = "68 07 FF 00 F0 89 FC EC"
    Private Const Answer As String = "68 14 00 21 03 91 04 24 02 02 04 21 01 22 02 00 01 01 00 EE BB"
    ''' <summary>The device has a UID: it sends its UID information before its parameters.</summary>
    Private Const UidAnswer As String = "68 0D 00 21 03 42 1A 01 04 24 17 01 F5 41"

    ''' <summary>Opens the sniffer, shows its commands (a double click on the list) and empties the list.</summary>
    Private Shared Function OpenSniffer() As VALLATO.frmMessages
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim sniffer As VALLATO.frmMessages = main.messages
        Run(Sub() main.FrameCircolantiMnu.PerformClick())
        Run(Sub() Raise(sniffer.lstMsgV, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)))
        Click(sniffer.btnPulisci)
        Return sniffer
    End Function

    <Fact>
    Public Sub TheFramesOfAReadAreListedDecodedAndTheListIsSavedAsText()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim sniffer As VALLATO.frmMessages = OpenSniffer()
                ReadTheDeviceInProgrammingMode()

                ' Newest first, each frame under its decoded sender, destination and meaning.
                Dim listed As String() = Rows(sniffer.lstMsgV)
                Assert.Equal({Answer, UidAnswer, Request}, {listed(1), listed(3), listed(5)})
                Assert.Matches("^Da Tipo 3 a Tipo 0 \(.*\) - PROGRAMMING INFO \(PARAMETERS STORED DATA\)$", listed(0))
                Assert.Matches("^Da Tipo 0 a Tipo F \(.*\) - PROGRAMMING DISCOVERY", listed(4))

                Dim saved As String = Path.Combine(TestFiles, "vallato-" & Guid.NewGuid().ToString("N") & ".txt")
                Post(Sub() sniffer.btnSaveList.PerformClick())
                AnswerFileDialog(saved)
                Assert.True(WaitUntil(Function() ShownMessage() IsNot Nothing AndAlso ShownMessage().StartsWith("Il file " & saved)))
                PressOk()
                Dim lines As String() = File.ReadAllLines(saved)
                Assert.Equal(listed, lines.Skip(3).Take(6))
                ' The count of frames by sender address: one from the PC (00), two from the device (21).
                Assert.Contains(lines, Function(l) l.Contains("$00 |") AndAlso l.EndsWith(" 1 |"))
                Assert.Contains(lines, Function(l) l.Contains("$21 |") AndAlso l.EndsWith(" 2 |"))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheFiltersAndTheLegendListOnlyTheChosenFrames()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Dim sniffer As VALLATO.frmMessages = OpenSniffer()
            Try
                ' Filter on, every box emptied but the sender address.
                Click(sniffer.btnFiltro)
                Run(Sub()
                        For Each box As TextBox In {sniffer.fltLen, sniffer.fltTyp, sniffer.fltDest, sniffer.fltSend, sniffer.fltDestAdd}
                            box.Text = ""
                        Next
                        sniffer.fltSendAdd.Text = "21"
                    End Sub)
                ' The title shows that filter alone: the sender address 21.
                Assert.Matches("^[^-]+\): 21$", Eval(Function() sniffer.Text))
                ReadTheDeviceInProgrammingMode()
                Assert.Equal({Answer, UidAnswer}, Rows(sniffer.lstMsgV).Where(Function(r) Not r.StartsWith("Da ")))

                ' The legend of the frame types picks bad frames only: nothing of a good read is listed.
                Run(Sub() Raise(sniffer.fltTyp, "OnDoubleClick", EventArgs.Empty))
                Assert.True(Eval(Function() sniffer.grpLegendaMsg.Visible))
                UserClick(sniffer.lblMsg15)
                Assert.Equal("F", Eval(Function() sniffer.fltTyp.Text))
                Assert.False(Eval(Function() sniffer.grpLegendaMsg.Visible))
                ' Closed with its own button, the legend leaves the type filter enabled, to open it again.
                Run(Sub() Raise(sniffer.fltTyp, "OnDoubleClick", EventArgs.Empty))
                Click(sniffer.btnCloseLegMsg)
                Assert.True(Eval(Function() sniffer.fltTyp.Enabled AndAlso Not sniffer.grpLegendaMsg.Visible))
                Click(sniffer.btnPulisci)
                ReadTheDeviceInProgrammingMode()
                Assert.Empty(Rows(sniffer.lstMsgV))
            Finally
                Click(sniffer.btnCloseW)
                DisconnectLan()
            End Try
            ' Closing the window clears the filters.
            Assert.Equal("", Eval(Function() sniffer.fltSendAdd.Text & sniffer.fltTyp.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TheChosenFrameIsSentOnceOrContinuouslyUntilStopped()
        TheProgram.Main()
        Using gw As New Gateway()
            ConnectLan()
            Try
                Dim sniffer As VALLATO.frmMessages = OpenSniffer()
                ReadTheDeviceInProgrammingMode()
                Dim listed As String() = Rows(sniffer.lstMsgV)
                Run(Sub() sniffer.lstMsgV.Items(Array.IndexOf(listed, Request)).Selected = True)
                ' A decoded line cannot be sent: picking one keeps the frame chosen before.
                Run(Sub() sniffer.lstMsgV.Items(0).Selected = True)
                Assert.Equal(Request, Eval(Function() sniffer.selectedMsg))

                Click(sniffer.btnPlayMsg)
                Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|6807FF00F089FCEC") = 2))

                Click(sniffer.btnPlayCont)
                Assert.True(WaitUntil(Function() TimesTaken(gw, "ABM|6807FF00F089FCEC") >= 5))
                Click(sniffer.btnPlayCont)
                Assert.False(Eval(Function() sniffer.bSequenceStart))
                CheckLink(gw)
                Dim sent As Integer = TimesTaken(gw, "ABM|6807FF00F089FCEC")
                CheckLink(gw)
                Assert.Equal(sent, TimesTaken(gw, "ABM|6807FF00F089FCEC"))
            Finally
                DisconnectLan()
            End Try
        End Using
    End Sub

End Class
