Imports System.IO
Imports System.Reflection

''' <summary>
''' What a user does around reading and programming a device: connect to the bus stand-in from the
''' LAN tab, open a catalogue row, answer a file dialog; and the stand-in's device file with another
''' device in programming mode (the one whose programming button was pressed).
''' </summary>
Public Module ProgrammingHelpers

    ''' <summary>Types 127.0.0.1 in the LAN tab, ticks it and waits for the link (the read button enabled).</summary>
    Public Sub ConnectToTheStandIn()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2 And main.modules.btnRead.Enabled))
    End Sub

    ''' <summary>Closes the programming panel if open and unticks the LAN tab.</summary>
    Public Sub CloseAndDisconnect()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick()
                main.DeviceImageTable.Hide()
                main.serial.chkRete.Checked = False
            End Sub)
    End Sub

    ''' <summary>Double-clicks the catalogue row of a device code, which opens the programming panel.</summary>
    Public Sub OpenCatalogueRow(ByVal code As String)
        Dim grid As DataGridView = TheProgram.Main().modules.dgwPanels
        Run(Sub()
                Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("CodAVEBusHex").FormattedValue.ToString() = code)
                grid.CurrentCell = row.Cells(0)
                Raise(grid, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
            End Sub)
    End Sub

    ''' <summary>Calls a control's protected On... method, as the user's click, key or choice does.</summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal args As EventArgs)
        Dim target As Type = control.GetType()
        Do Until target.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly) IsNot Nothing
            target = target.BaseType
        Loop
        target.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Invoke(control, {args})
    End Sub

    ''' <summary>
    ''' Arguments for the bus stand-in: its device file with the named device, instead of the
    ''' default one, in programming mode.
    ''' </summary>
    Public Function InProgrammingMode(ByVal deviceName As String) As String
        Dim standIn As String = Path.GetFullPath(Path.Combine(TheProgram.Folder, "..", "..", "..", "..", "..", "stubs", "AveBusGateway", "bin", "Debug", "net48", "devices.txt"))
        Dim file As String = Path.Combine(Path.GetTempPath(), "devices-" & deviceName & ".txt")
        System.IO.File.WriteAllLines(file, System.IO.File.ReadAllLines(standIn).Select(
            Function(line) If(line.StartsWith("name=" & deviceName & " "), line & " prog=1", line.Replace(" prog=1", ""))))
        Return "--devices """ & file & """"
    End Function

    ''' <summary>Answers the open or save dialog the program shows (Mono's dialog form) with a file.</summary>
    Public Sub AnswerFileDialog(ByVal file As String)
        Assert.True(WaitUntil(Function() Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing)))
        ' Mono's dialog opens in the folder it last used, else the desktop; when that folder is gone it
        ' first says so in a message box.
        Run(Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm").ToList()
                    box.Controls.OfType(Of Button)().First().PerformClick()
                Next
            End Sub)
        Run(Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing)
                Dim nameBox As Control = Controls(dialog).First(Function(c) TypeOf c Is ListControl AndAlso CObj(c).DropDownStyle = ComboBoxStyle.DropDown)
                nameBox.Text = file
                dialog.AcceptButton.PerformClick()
            End Sub)
    End Sub

    Private Iterator Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In Controls(child)
                Yield grandChild
            Next
        Next
    End Function

End Module
