Imports System.Reflection

''' <summary>
''' Steps the discovery, sniffer and database tests share: the LAN link to the bus stand-in and a
''' read that puts frames on the bus, as a user makes them; the program's file dialogs answered as
''' a user answers them; the program's message box.
''' </summary>
Public Module BusAndDialogHelpers

    ''' <summary>
    ''' The main window, once calls from a test reach its thread: for a moment after TheProgram.Main
    ''' first returns, Mono's InvokeRequired is still False and Run would act on the test's thread.
    ''' </summary>
    Public Function Program() As VALLATO.frmMainMDI
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        For wait As Integer = 1 To 100
            If main.InvokeRequired Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return main
    End Function

    ''' <summary>Types 127.0.0.1 on the LAN tab, ticks the box and waits for the link.</summary>
    Public Sub ConnectOverLan()
        Dim main As VALLATO.frmMainMDI = Program()
        Run(Sub()
                main.serial.tbCommunication.SelectedIndex = 1
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2 AndAlso main.serial.client IsNot Nothing AndAlso main.serial.client.Connected), "no LAN link")
    End Sub

    ''' <summary>Closes the catalogue's programming panel if open and unticks the LAN box.</summary>
    Public Sub DisconnectFromLan()
        Dim main As VALLATO.frmMainMDI = Program()
        Run(Sub()
                If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick()
                main.serial.chkRete.Checked = False
            End Sub)
    End Sub

    ''' <summary>
    ''' Bus traffic a user makes: double-clicks the catalogue row of the stand-in's device in
    ''' programming mode (442ABT4R2-2R, 0424) and presses "Cerca Modulo"; the read request and the
    ''' device's answer cross the bus. Returns once the answer has been read.
    ''' </summary>
    Public Sub ReadTheDeviceInProgrammingMode()
        Dim main As VALLATO.frmMainMDI = Program()
        Dim grid As DataGridView = main.modules.dgwPanels
        Run(Sub()
                Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("CodAVEBusHex").FormattedValue.ToString() = "0424")
                grid.CurrentCell = row.Cells(0)
                RaiseOn(grid, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
            End Sub)
        Click(main.modules.btnRead)
        Assert.True(Eval(Function() main.modules.btnProgram.Enabled), "the device in programming mode did not answer")
    End Sub

    ''' <summary>
    ''' Waits for the file dialog the program opened, types the file name into it and presses its
    ''' Save/Open button.
    ''' </summary>
    Public Sub AnswerTheFileDialog(ByVal fileName As String)
        Assert.True(WaitUntil(Function() OpenDialog() IsNot Nothing), "no file dialog")
        Dim dialog As Form = Eval(Function() OpenDialog())
        Dim nameBox As Control = Eval(Function() AllControls(dialog).OfType(Of ListControl)().First(Function(c) c.Text.StartsWith("*.")))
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
        Dim main As VALLATO.frmMainMDI = Program()
        Return Eval(Function() If(main.MsgBox1.Visible, main.MsgBox1.lblMessage.Text, Nothing))
    End Function

    ''' <summary>Presses OK on the program's message box.</summary>
    Public Sub PressOk()
        Click(Program().MsgBox1.btnOk)
    End Sub

    ''' <summary>Calls a control's protected On... method, as the mouse does (a click on a label, a double click).</summary>
    Public Sub RaiseOn(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        Dim declaring As Type = target.GetType()
        Do Until declaring.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly) IsNot Nothing
            declaring = declaring.BaseType
        Loop
        declaring.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Invoke(target, {args})
    End Sub

    ''' <summary>How many times the stand-in took a packet (its "&lt;- " lines).</summary>
    Public Function TimesTaken(ByVal gw As Gateway, ByVal packet As String) As Integer
        Return gw.Output.Split(ControlChars.Lf).Count(Function(l) l.EndsWith("<- " & packet))
    End Function

End Module
