Imports System.IO
Imports System.Reflection

''' <summary>
''' What the device-tool tests do around a job as a user: connect to the bus stand-in from the LAN
''' tab, click a control that has no PerformClick, start the stand-in with another device file.
''' </summary>
Public Module DeviceToolsHelpers

    ''' <summary>
    ''' Types 127.0.0.1 on the LAN tab, ticks it and waits for the link. Just after the start, Mono's
    ''' Invoke may still run the action on the calling thread (InvokeRequired is False a moment),
    ''' where the forms' default instances would be other windows: the first step waits for that.
    ''' </summary>
    Public Sub ConnectTheStandIn()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Do Until main.InvokeRequired
            System.Threading.Thread.Sleep(100)
        Loop
        Run(Sub()
                main.serial.tbCommunication.SelectedIndex = 1
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2 AndAlso main.serial.client IsNot Nothing AndAlso main.serial.client.Connected), "no LAN link")
    End Sub

    Public Sub DisconnectTheStandIn()
        Run(Sub() TheProgram.Main().serial.chkRete.Checked = False)
    End Sub

    ''' <summary>Clicks a control (a picture, a text box) the way the mouse does: its Click event.</summary>
    Public Sub UserClick(ByVal control As Control)
        Run(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty}))
    End Sub

    Public Function LanguageText(ByVal id As Integer) As String
        Return Eval(Function() TheProgram.Main().getLanguageText(id, 255))
    End Function

    ''' <summary>
    ''' Arguments for the bus stand-in: its device file with each line changed by the function.
    ''' </summary>
    Public Function DevicesChanged(ByVal name As String, ByVal change As Func(Of String, String)) As String
        Dim standIn As String = Path.GetFullPath(Path.Combine(TheProgram.Folder, "..", "..", "..", "..", "..", "stubs", "AveBusGateway", "bin", "Debug", "net48", "devices.txt"))
        Dim file As String = Path.Combine(Path.GetTempPath(), "DeviceToolsTests-" & name & ".txt")
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(standIn).Select(change))
        Return "--devices """ & file & """"
    End Function

End Module
