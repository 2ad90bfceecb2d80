Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' What the card and firmware tests do the way a user does: the card on the reader stand-in, the
''' reader's port, the LAN link to the bus stand-in, the service login, a file dialog.
''' </summary>
Public Module CardAndFirmwareHelpers

    ''' <summary>The card on the LibScralb stand-in's reader (it reads LIBSCRALB_CARD_FILE at every access).</summary>
    Public ReadOnly CardFile As String = Path.Combine(Path.GetTempPath(), "VALLATO.Tests.card.txt")

    ''' <summary>A card of 32 words, given as index/value pairs; the other words are 0.</summary>
    Public Function Card(ParamArray indexAndValue() As UInteger) As UInteger()
        Dim words(31) As UInteger
        For i As Integer = 0 To indexAndValue.Length - 1 Step 2
            words(CInt(indexAndValue(i))) = indexAndValue(i + 1)
        Next
        Return words
    End Function

    Public Sub PutCard(ByVal words As UInteger())
        File.WriteAllLines(CardFile, Array.ConvertAll(words, Function(word) word.ToString("X8")))
    End Sub

    Public Function CardOnReader() As UInteger()
        Return Array.ConvertAll(File.ReadAllLines(CardFile), Function(line) Convert.ToUInt32(line, 16))
    End Function

    ''' <summary>Chooses the reader's USB port on the ALB tab and ticks it; waits for the port to open.</summary>
    Public Sub ConnectCardReader()
        Environment.SetEnvironmentVariable("LIBSCRALB_CARD_FILE", CardFile)
        Dim serial As VALLATO.frmSerial = TheProgram.Main().serial
        Run(Sub()
                For i As Integer = 1 To serial.cmbPortALB.Items.Count - 1
                    If serial.cmbPortALB.Items(i).ToString().StartsWith("COM5") Then serial.cmbPortALB.SelectedIndex = i
                Next
                serial.chkSerialeALB.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() Not serial.cmbPortALB.Enabled), "the card reader's port did not open")
    End Sub

    Public Sub DisconnectCardReader()
        Dim serial As VALLATO.frmSerial = TheProgram.Main().serial
        Run(Sub() serial.chkSerialeALB.Checked = False)
        WaitUntil(Function() serial.cmbPortALB.Enabled)
    End Sub

    ''' <summary>Types 127.0.0.1 on the LAN tab and ticks it; waits for the link.</summary>
    Public Sub ConnectToBus()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2), "no link to the bus stand-in")
    End Sub

    Public Sub DisconnectFromBus()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.serial.chkRete.Checked = False)
        WaitUntil(Function() main.connectType = 0)
    End Sub

    ''' <summary>The service login ("AveTools") through the password window, once.</summary>
    Public Sub LogInAsService()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        If Eval(Function() main.LoggedAveUser) Then Return
        LogIn("AveTools")
    End Sub

    Public Sub LogIn(ByVal password As String)
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                main.ConsoleToolStripMenuItem.PerformClick()
                main.password.txPassWrd.Text = password
            End Sub)
        Click(main.password.btnPassword)
    End Sub

    ''' <summary>
    ''' Double-clicks the first row of the catalogue, which opens the programming panel with its
    ''' "Cerca Modulo" button.
    ''' </summary>
    Public Sub OpenProgrammingPanel()
        Dim modules As VALLATO.frmModules = TheProgram.Main().modules
        Dim handler As MethodInfo = GetType(VALLATO.frmModules).GetMethod("dgwPanels_CellMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        Run(Sub() handler.Invoke(modules, {modules.dgwPanels, New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))}))
    End Sub

End Module
