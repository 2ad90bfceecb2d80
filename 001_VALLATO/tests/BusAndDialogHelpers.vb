Imports System.Reflection

''' <summary>
''' Steps the discovery, sniffer and database tests share: the LAN link to the bus stand-in as a
''' user makes it on the connection panel, the program's file dialogs answered as a user answers
''' them, and the program's message box.
''' </summary>
Public Module BusAndDialogHelpers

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

    Public Sub DisconnectLan()
        Run(Sub() TheProgram.Main().serial.chkRete.Checked = False)
    End Sub

    ''' <summary>
    ''' Waits for the file dialog the program opened, types the file name into it and presses its
    ''' Save/Open button.
    ''' </summary>
    Public Sub AnswerFileDialog(ByVal fileName As String)
        Assert.True(WaitUntil(Function() OpenDialog() IsNot Nothing), "no file dialog")
        Dim dialog As Form = Eval(Function() OpenDialog())
        Dim nameBox As ComboBox = Eval(Function() AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.Text.StartsWith("*.")))
        Run(Sub()
                nameBox.Text = fileName
                CType(dialog.AcceptButton, Button).PerformClick()
            End Sub)
        ' The same dialog may open again at once for the next file, with its own pattern.
        Assert.True(WaitUntil(Function() Not dialog.Visible OrElse nameBox.Text <> fileName), "the file dialog stayed open")
    End Sub

    Private Function OpenDialog() As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
    End Function

    Private Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    ''' <summary>The text of the program's message box (frmMainMDI.MsgBox1) while it is shown, else Nothing.</summary>
    Public Function ShownMessage() As String
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Return Eval(Function() If(main.MsgBox1.Visible, main.MsgBox1.lblMessage.Text, Nothing))
    End Function

    ''' <summary>Presses OK on the program's message box.</summary>
    Public Sub PressOk()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Click(main.MsgBox1.btnOk)
    End Sub

    ''' <summary>Raises a double click on a control, as the mouse does.</summary>
    Public Sub DoubleClick(ByVal target As Control)
        Run(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty}))
    End Sub

End Module
