''' <summary>
''' Steps the IoT and UID tests share: the LAN link to the bus stand-in, as a user makes it on the
''' connection panel, and the answer to a file dialog.
''' </summary>
Public Module IotAndUidHelpers

    ''' <summary>Types 127.0.0.1 on the LAN tab, ticks the box and waits for the link.</summary>
    Public Sub ConnectLan()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                main.serial.tbCommunication.SelectedIndex = 1
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2 AndAlso main.serial.client IsNot Nothing AndAlso main.serial.client.Connected), "no LAN link")
    End Sub

    ''' <summary>The service login ("AVE Console", password AveTools), once.</summary>
    Public Sub ServiceLogin()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        If Eval(Function() main.LoggedAveUser) Then Return
        Run(Sub() main.ConsoleToolStripMenuItem.PerformClick())
        Run(Sub() main.password.txPassWrd.Text = "AveTools")
        Click(main.password.btnPassword)
        Assert.True(Eval(Function() main.LoggedAveUser))
    End Sub

    Public Sub DisconnectLan()
        Run(Sub() TheProgram.Main().serial.chkRete.Checked = False)
    End Sub

    ''' <summary>
    ''' Waits for a message box (Mono's own window, shown from any thread), presses its first button
    ''' and returns the message it showed.
    ''' </summary>
    Public Function CloseMessageBox() As String
        Dim box As Form = Nothing
        Assert.True(WaitUntil(Function()
                                  box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm")
                                  Return box IsNot Nothing
                              End Function), "no message box")
        Dim message As String = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        box.Invoke(Sub() box.Controls.OfType(Of Button)().First().PerformClick())
        Return message
    End Function

End Module
