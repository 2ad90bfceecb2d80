Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' What a user does with the program, shared by the tests: the LAN link to the bus stand-in, the
''' service login, a catalogue row opened and the device in programming mode read, a device put in
''' programming mode by its UID, a card on the reader stand-in and the reader's port, the files the
''' program is given, its file dialogs and message boxes answered, a click on a control that has no
''' PerformClick; and what the tests read back: lists, the program's database.
''' </summary>
Public Module Steps

    ''' <summary>
    ''' Types 127.0.0.1 on the LAN tab, ticks it and waits for the link and the read button. A link
    ''' left open (by an earlier test, to a stand-in since stopped) is closed first, so that the link
    ''' goes to the stand-in that runs now.
    ''' </summary>
    Public Sub ConnectLan()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                main.serial.chkRete.Checked = False
                main.serial.tbCommunication.SelectedIndex = 1
                main.serial.txtIPAddress.Text = "127.0.0.1"
                main.serial.chkRete.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() main.connectType = 2 AndAlso main.serial.client IsNot Nothing AndAlso main.serial.client.Connected AndAlso main.modules.btnRead.Enabled), "no LAN link")
    End Sub

    ''' <summary>Closes the programming panel, unticks the LAN tab and waits for the link to close.</summary>
    Public Sub DisconnectLan()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub()
                If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick()
                main.serial.chkRete.Checked = False
            End Sub)
        WaitUntil(Function() main.connectType = 0)
    End Sub

    ''' <summary>
    ''' Closes the programming panel when it is open (a device read leaves it so) and waits for what
    ''' it locks, the language menu and the device search, to come back: the program's timer does it.
    ''' </summary>
    Public Sub CloseProgrammingPanel()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() If main.modules.grpProgrammazione.Visible Then main.modules.btnCloseFrame.PerformClick())
        Assert.True(WaitUntil(Function() main.tsrCercaDispositivi.Enabled And main.EngMnu.Enabled), "the programming panel locks the menus")
    End Sub

    ''' <summary>The service login ("AveTools"), once.</summary>
    Public Sub ServiceLogin()
        If Not Eval(Function() TheProgram.Main().LoggedAveUser) Then LogIn("AveTools")
        Assert.True(Eval(Function() TheProgram.Main().LoggedAveUser))
    End Sub

    ''' <summary>Opens the password window from the menu, types the password and confirms it.</summary>
    Public Sub LogIn(ByVal password As String)
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.ConsoleToolStripMenuItem.PerformClick())
        Assert.True(Eval(Function() main.password.Visible OrElse main.LoggedAveUser))
        Run(Sub()
                main.password.txPassWrd.Text = password
                main.password.btnPassword.PerformClick()
            End Sub)
        Assert.False(Eval(Function() main.password.Visible))
    End Sub

    Public Function LanguageText(ByVal id As Integer) As String
        Return Eval(Function() TheProgram.Main().getLanguageText(id, 255))
    End Function

    ''' <summary>Double-clicks the catalogue row of a device code, which opens the programming panel.</summary>
    Public Sub OpenCatalogueRow(ByVal code As String)
        Dim grid As DataGridView = TheProgram.Main().modules.dgwPanels
        Run(Sub()
                Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("CodAVEBusHex").FormattedValue.ToString() = code)
                grid.CurrentCell = row.Cells(0)
                Raise(grid, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
            End Sub)
    End Sub

    ''' <summary>
    ''' Reads the device the stand-in has in programming mode, as its programming button makes it: a
    ''' catalogue row (by default the stand-in's 442ABT4R2-2R, 0424), then "Cerca Modulo".
    ''' </summary>
    Public Sub ReadTheDeviceInProgrammingMode(Optional ByVal code As String = "0424")
        Dim modules As VALLATO.frmModules = TheProgram.Main().modules
        OpenCatalogueRow(code)
        Assert.True(WaitUntil(Function() modules.btnRead.Enabled))
        Click(modules.btnRead)
    End Sub

    ''' <summary>Funzioni Avanzate from the menu.</summary>
    Public Function OpenAdvancedFunctions() As VALLATO.frmAdvancedFunctions
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Run(Sub() main.AveToolStripMenuItem.PerformClick())
        Return Eval(Function() main.advancedFunctions)
    End Function

    ''' <summary>Presses Play and waits until the function ends (the buttons come back).</summary>
    Public Sub Play(ByVal adv As VALLATO.frmAdvancedFunctions)
        Click(adv.btnPlayAdv)
        Assert.True(WaitUntil(Function() adv.btnPlayAdv.Visible, 20000))
    End Sub

    ''' <summary>"Programmazione da UID": puts the device of that UID and sub device in programming mode.</summary>
    Public Sub GoProgram(ByVal adv As VALLATO.frmAdvancedFunctions, ByVal uid As Integer, ByVal subDevice As Integer)
        Run(Sub()
                adv.lvwFunctionType.SelectedIndex = 1
                adv.numCmd1.Value = uid
                adv.numCmd2.Value = subDevice
            End Sub)
        Play(adv)
    End Sub

    ''' <summary>
    ''' Arguments for the bus stand-in: its device file with each line changed by the function.
    ''' </summary>
    Public Function DevicesChanged(ByVal name As String, ByVal change As Func(Of String, String)) As String
        Dim standIn As String = Path.Combine(Gateway.Folder, "devices.txt")
        Dim file As String = Path.Combine(TestFiles, "devices-" & name & ".txt")
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(standIn).Select(change))
        Return "--devices """ & file & """"
    End Function

    ''' <summary>Arguments for the bus stand-in: its device file with the named device alone in programming mode.</summary>
    Public Function InProgrammingMode(ByVal deviceName As String) As String
        Return DevicesChanged(deviceName, Function(line) If(line.StartsWith("name=" & deviceName & " "), line & " prog=1", line.Replace(" prog=1", "")))
    End Function

    ''' <summary>How many times the stand-in took a packet (its "&lt;- " lines).</summary>
    Public Function TimesTaken(ByVal gw As Gateway, ByVal packet As String) As Integer
        Return gw.Output.Split(ControlChars.Lf).Count(Function(l) l.EndsWith("<- " & packet))
    End Function

    ''' <summary>
    ''' Presses the link check of the LAN tab and waits until the stand-in has taken it: whatever the
    ''' program sent before is then in the stand-in's output.
    ''' </summary>
    Public Sub CheckLink(ByVal gw As Gateway)
        Dim before As Integer = TimesTaken(gw, "PONG")
        Click(TheProgram.Main().serial.btnCheckLAN)
        Assert.True(WaitUntil(Function() TimesTaken(gw, "PONG") > before), "the link check did not reach the stand-in")
    End Sub

    ''' <summary>
    ''' Answers the open or save dialog the program shows (Mono's dialog form): types the file name,
    ''' or keeps the one the program gave when it is Nothing, and presses Save/Open.
    ''' </summary>
    Public Sub AnswerFileDialog(Optional ByVal file As String = Nothing)
        Dim dialog As Func(Of Form) = Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing AndAlso f.Visible AndAlso f.GetType().FullName <> MessageBoxForm)
        ' Mono's dialog opens in the folder it last used, else the desktop; when that folder is gone it
        ' first says so in a message box.
        Assert.True(WaitUntil(Function()
                                  For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().FullName = MessageBoxForm).ToList()
                                      box.Controls.OfType(Of Button)().First().PerformClick()
                                  Next
                                  Return dialog() IsNot Nothing
                              End Function), "no file dialog")
        Dim shown As Form = Eval(dialog)
        Dim nameBox As Control = Eval(Function() AllControls(shown).First(Function(c) TypeOf c Is ListControl AndAlso CObj(c).DropDownStyle = ComboBoxStyle.DropDown))
        Run(Sub()
                If file IsNot Nothing Then nameBox.Text = file
                shown.AcceptButton.PerformClick()
            End Sub)
        ' The same dialog may open again at once for the next file, with its own name.
        Assert.True(WaitUntil(Function() Not shown.Visible OrElse (file IsNot Nothing AndAlso nameBox.Text <> file)), "the file dialog stayed open")
    End Sub

    Private Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    Private Const MessageBoxForm As String = "System.Windows.Forms.MessageBox+MessageBoxForm"

    ''' <summary>
    ''' Waits for a message box (Mono's own window, shown from any thread), presses its first button
    ''' and returns the message it showed.
    ''' </summary>
    Public Function CloseMessageBox() As String
        Dim box As Form = Nothing
        Assert.True(WaitUntil(Function()
                                  box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().FullName = MessageBoxForm)
                                  Return box IsNot Nothing
                              End Function), "no message box")
        Dim message As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        box.Invoke(Sub() box.Controls.OfType(Of Button)().First().PerformClick())
        Return message
    End Function

    ''' <summary>The first column of a list view, row by row.</summary>
    Public Function Rows(ByVal list As ListView) As String()
        Return Eval(Function() list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
    End Function

    ''' <summary>One value read from the program's database; the values are bound to @p0, @p1, ...</summary>
    Public Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using db As New SqliteConnection("Data Source=" & Path.Combine(TheProgram.Folder, "AVEBus.mdb"))
            db.Open()
            Dim cmd As New SqliteCommand(sql, db)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The lines of a list box.</summary>
    Public Function Lines(ByVal list As ListBox) As String()
        Return Eval(Function() list.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray())
    End Function

    ''' <summary>The text of the program's message box (frmMainMDI.MsgBox1) while it is shown, else Nothing.</summary>
    Public Function ShownMessage() As String
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Return Eval(Function() If(main.MsgBox1.Visible, main.MsgBox1.lblMessage.Text, Nothing))
    End Function

    ''' <summary>Presses OK on the program's message box.</summary>
    Public Sub PressOk()
        Click(TheProgram.Main().MsgBox1.btnOk)
    End Sub

    ''' <summary>Calls a control's protected On... method, as the user's click, key or choice does.</summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal args As EventArgs)
        Dim target As Type = control.GetType()
        Do Until target.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly) IsNot Nothing
            target = target.BaseType
        Loop
        target.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Invoke(control, {args})
    End Sub

    ''' <summary>Clicks a control that has no PerformClick (a picture, a label) the way the mouse does.</summary>
    Public Sub UserClick(ByVal control As Control)
        Run(Sub() Raise(control, "OnClick", EventArgs.Empty))
    End Sub

    ''' <summary>A file of the run's test files, with the content given, or absent when there is none.</summary>
    Public Function TempFile(ByVal name As String, Optional ByVal content As Byte() = Nothing) As String
        Dim file As String = Path.Combine(TestFiles, name)
        If content Is Nothing Then
            IO.File.Delete(file)
        Else
            IO.File.WriteAllBytes(file, content)
        End If
        Return file
    End Function

    ''' <summary>The card on the LibScralb stand-in's reader (it reads LIBSCRALB_CARD_FILE at every access).</summary>
    Public ReadOnly CardFile As String = Path.Combine(TestFiles, "VALLATO.Tests.card.txt")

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

    ''' <summary>
    ''' Presses the card page's read button and waits until the read has ended: the page is filled
    ''' when the card's words come, and the reader's notice that the read went well (a line on the
    ''' program's console) follows on its own thread; coming after a write, it would put back the
    ''' status of a read.
    ''' </summary>
    Public Sub ReadCard(ByVal page As VALLATO.frmGestioneCard)
        Dim before As Integer = TimesOnConsole("OK NELLA PROGRAMMAZIONE DELLE CARD")
        Click(page.btnReadCard)
        Assert.True(WaitUntil(Function() TimesOnConsole("OK NELLA PROGRAMMAZIONE DELLE CARD") > before), "the card was not read")
    End Sub

    Public Sub DisconnectCardReader()
        Dim serial As VALLATO.frmSerial = TheProgram.Main().serial
        Run(Sub() serial.chkSerialeALB.Checked = False)
        WaitUntil(Function() serial.cmbPortALB.Enabled)
    End Sub

End Module
