' Runs device discovery over the connection held by frmMainMDI and lists what it finds in
' lstPlantDevices, one text row per device, with highlighted marker rows between searches. The
' menu handlers start a broadcast search or a UID search, raise a stop flag, and reorder, remove,
' clear or save rows. All of them share rowIdx as the current row. During a broadcast search
' frmMainMDI.bDiscover is set, so tmrProg_Tick can rewrite the current row's status from waitProg
' and timeoutProg. Closing only hides the form, so the list survives between openings.
Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Linear scan of uidBufferForDuplicateCheck for an exact, case-sensitive match; e.g. buffer
    ''' {"A1","B2",Nothing,…}: "B2" returns True at index 1, "C3" stops at index 2 and returns
    ''' False.
    ''' </summary>
    Public Function uidDuplicateCheckFunct(ByVal uid As String) As Boolean

        Dim ixt As Integer = 0
        For ix = ixt To uidBufferForDuplicateCheck.Length - 1

            ' The buffer is filled from the front and cleared by Array.Clear, so the first Nothing
            ' slot ends the filled part; anything after it is not checked.
            If uidBufferForDuplicateCheck(ix) Is Nothing Then
                Exit For
            End If
            If String.Equals(uidBufferForDuplicateCheck(ix), uid) Then
                Return True
            End If

        Next


        Return False

    End Function

#Region "Language"
    '************************************************************************
    'Description:   Call at every change language
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Public Sub updateLanguage()
    End Sub
#End Region

#Region "Function File Save/Import"

    '************************************************************************
    'Description:   Call at Closing Form
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hiding keeps the form instance and its list rows for the next time it is shown.
        Me.Hide()
    End Sub

    '************************************************************************
    'Description:   Return Clicked Right Mouse position
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub lstProgMsg_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstPlantDevices.MouseClick
        ' Stores the first selected row in rowIdx so Remove, Move Up and Move Down act on it; a
        ' right click also records which list was clicked in invokedBy and opens the context menu.
        Dim tsList As ListView
        'Check if User has clicked Right
        If e.Button = Windows.Forms.MouseButtons.Right Then

            'private local variable for change ListView
            rowIdx = lstPlantDevices.SelectedItems.Item(0).Index
            tsList = CType(sender, ListView)
            invokedBy = tsList.Name

            ' e.Location is relative to the clicked control, which is the coordinate space
            ' Show(Control, Point) expects.
            mnuDialog.Show(CType(sender, Control), e.Location)

        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then

            'private local variable for change ListView
            rowIdx = lstPlantDevices.SelectedItems.Item(0).Index

        End If
    End Sub

    '************************************************************************
    'Description:   Save result in *.acp file
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSave.Click

        Dim DialogResult As DialogResult
        Dim FileHandle As Integer
        Dim i As Integer
        Dim Text2Save As String
        Dim Text1 As String
        Dim Text2 As String
        ' Border line written above and below the title, around each marker row and once at the
        ' end of the file.
        Text1 = "+-------------------------------------------------------------------------------------+"
        dlgSave.InitialDirectory = My.Application.Info.DirectoryPath
        dlgSave.FileName = "*.acp"
        ' Filter has the form "description|*.acp", with the description taken from the language
        ' table.
        dlgSave.Filter = frmMainMDI.getLanguageText(417, 255) & "|" & "*.acp"

        'Open Dialog
        DialogResult = dlgSave.ShowDialog(Me)

        'Check if User canceled dialog
        If DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        'Open file for output
        FileHandle = FreeFile()
        ' OpenMode.Output creates the chosen file or overwrites an existing one.
        FileOpen(FileHandle, dlgSave.FileName, OpenMode.Output)
        Try


            'Save lstProgMsg Listview into file
            'Save Title
            Text2 = "|                          A V E B U S   D E V I C E   I T E M S                      |"
            PrintLine(FileHandle, Text1)
            PrintLine(FileHandle, Text2)
            PrintLine(FileHandle, Text1)

            ' i runs from 1 to Count, so i - 1 walks every row index from 0; an empty list writes
            ' only the title block and the closing border.
            For i = 1 To lstPlantDevices.Items.Count
                Text2Save = lstPlantDevices.Items.Item(i - 1).Text
                ' Rows starting with " [" are marker rows like the one each search appends, so
                ' they get framed by border lines; device rows are written as they are.
                If Strings.Left(Text2Save, 2) = " [" Then
                    PrintLine(FileHandle, Text1)
                    PrintLine(FileHandle, Text2Save)
                    PrintLine(FileHandle, Text1)
                Else
                    PrintLine(FileHandle, Text2Save)
                End If
            Next

            PrintLine(FileHandle, Text1)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally

            'Close file
            FileClose(FileHandle)
            ' Lets pending window messages run once the file is closed.
            My.Application.DoEvents()

        End Try

    End Sub

    '************************************************************************
    'Description:   Clear Result
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClear.Click
        ' Setting rowIdx to -1 makes tsmRemove_Click treat the list as having no selection.
        lstPlantDevices.Items.Clear()
        rowIdx = -1
        mnuDialog.Visible = False

    End Sub

    '************************************************************************
    'Description:   Close (hide) Form
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub frmDiscover_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding instead keeps this instance and its list alive.
        e.Cancel = True
        Me.Hide()
    End Sub

    '************************************************************************
    'Description:   Delete selected row
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmRemove.Click

        'Check if Item is selected
        If rowIdx = -1 Then
            'Nothing to do: no item is select
        Else
            'Remove selected device from lstPlantDevices
            lstPlantDevices.Items.RemoveAt(rowIdx)
            ' Keeps rowIdx in range after removal: with 3 rows and rowIdx 2, the count drops to 2
            ' and rowIdx becomes 1; removing the only row gives -1, meaning no selection.
            If rowIdx >= lstPlantDevices.Items.Count Then rowIdx = lstPlantDevices.Items.Count - 1
        End If
    End Sub

#End Region

#Region "Function Search and Status"
    '************************************************************************
    'Description:   Stop the search device
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmStopSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStopSearch.Click
        ' Only raises searchStopFlag; this handler does not wait for the search to end.
        searchStopFlag = True
    End Sub
    '************************************************************************
    'Description:   Start the search device
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmStartSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStartSearch.Click

        ' Four bytes are allocated, but each send passes length 3, so only bytes 0 to 2 go out.
        Dim sbuffer() As Byte = New Byte(3) {}
        Dim oldTitle As String
        Dim timer As New System.Diagnostics.Stopwatch()

        oldTitle = Me.Text

        'Disable menu while searching
        tsmSave.Enabled = False
        tsmStartSearch.Enabled = False
        tsmStartSearchUid.Enabled = False
        tsmClear.Enabled = False
        tsmImport.Enabled = False
        tsmRemove.Enabled = False
        tsmStopSearch.Enabled = True
        Me.Text = Me.Text & " - " & frmMainMDI.getLanguageText(421, 255) & ""

        ' connectType 1 or 2 sends over TCP and 3 over WebSocket; any other value skips the
        ' search, but the marker row, the two-second wait and the bDiscover reset below still run.
        If (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 3) Then


            ' First three-byte command, sent with the "ABR" tag before discovery starts; a second
            ' command follows once the search ends.
            sbuffer(0) = Convert.ToByte(&H48)
            sbuffer(1) = Convert.ToByte(&H4C)
            sbuffer(2) = Convert.ToByte(&H54)

            If (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 2) Then
                frmMainMDI.sendTCPstream("ABR", sbuffer, 0, 3, False, True)
            ElseIf (frmMainMDI.connectType = 3) Then
                frmMainMDI.sendWebSocketMessage("ABR", sbuffer, 0, 3, False, True)
            End If

            ' Busy wait of about two seconds. DoEvents keeps the form responsive, and the menus
            ' disabled above keep a second search from starting during the wait.
            timer.Restart()
            Do
                My.Application.DoEvents()
            Loop While timer.ElapsedMilliseconds <= 2000 ' 2 sec

            ' Set after the wait and before doSearch; tmrProg_Tick exits at once while this flag
            ' is False.
            frmMainMDI.bDiscover = True 'Parameter question for all serial data analize

            ' Gets the title as it was before " - " was appended, so the search can build its own
            ' title text from it.
            doSearch(oldTitle)


        End If


        ' Appends a yellow marker row and makes it current, so the leading " [" lets tsmSave_Click
        ' frame it in the file.
        Me.Text = oldTitle & " - " & frmMainMDI.getLanguageText(422, 255)

        lstPlantDevices.Items.Add(" [ " & frmMainMDI.getLanguageText(422, 255) & " ] ")
        rowIdx = lstPlantDevices.Items.Count - 1
        lstPlantDevices.Items.Item(rowIdx).BackColor = Color.Yellow
        lstPlantDevices.Items.Item(rowIdx).ForeColor = Color.Black


        ' bDiscover stays True for another two seconds after doSearch returns, with messages still
        ' processed.
        timer.Restart()
        Do
            My.Application.DoEvents()
        Loop While timer.ElapsedMilliseconds <= 2000 ' 2 sec

        frmMainMDI.bDiscover = False 'End Parameter question for all serial data analize

        ' Second three-byte command, sent through the same channel chosen by connectType.
        sbuffer(0) = Convert.ToByte(&H52)
        sbuffer(1) = Convert.ToByte(&H55)
        sbuffer(2) = Convert.ToByte(&H4E)

        If (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 2) Then
            frmMainMDI.sendTCPstream("ABR", sbuffer, 0, 3, False, True)
        ElseIf (frmMainMDI.connectType = 3) Then
            frmMainMDI.sendWebSocketMessage("ABR", sbuffer, 0, 3, False, True)
        End If


        Me.Text = oldTitle

        tsmSave.Enabled = True
        tsmStartSearch.Enabled = True
        tsmStartSearchUid.Enabled = True
        tsmClear.Enabled = True
        tsmImport.Enabled = True
        tsmRemove.Enabled = True
        tsmStopSearch.Enabled = False

    End Sub


    '******************************************************************************
    'Description: Search Device using Serial number 
    '             look at User Guide for understand this procedure
    '
    'Parameters: none
    'Returns:    none
    'Note:       
    '******************************************************************************
    Private Sub tsmStartSearchUid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStartSearchUid.Click

        ' Unlike the broadcast search, only the start and stop menus are toggled here, and
        ' bDiscover is left unchanged.
        Dim oldTitle As String

        oldTitle = Me.Text

        'Disable menu while searching
        tsmStartSearch.Enabled = False
        tsmStartSearchUid.Enabled = False
        tsmStopSearch.Enabled = True


        ' Emptying the buffer and resetting the fill position to 0 makes uidDuplicateCheckFunct
        ' report no duplicates until this search stores UIDs again.
        Array.Clear(uidBufferForDuplicateCheck, 0, uidBufferForDuplicateCheck.Length)
        uidbufferForDuplicateCheckPos = 0


        ' doSearchUidAbil is True only while this handler runs and is cleared before the menus are
        ' re-enabled.
        doSearchUidAbil = True

        If (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 3) Then


            Me.Text = oldTitle & " - " & frmMainMDI.getLanguageText(421, 255) & ""

            doSearchUid(oldTitle)

        End If

        ' The end text is overwritten by the plain title a few lines later, with no wait in
        ' between.
        Me.Text = oldTitle & " - " & frmMainMDI.getLanguageText(422, 255)

        lstPlantDevices.Items.Add(" [ " & frmMainMDI.getLanguageText(422, 255) & " ] ")
        rowIdx = lstPlantDevices.Items.Count - 1
        lstPlantDevices.Items.Item(rowIdx).BackColor = Color.Yellow
        lstPlantDevices.Items.Item(rowIdx).ForeColor = Color.Black

        Me.Text = oldTitle

        doSearchUidAbil = False

        tsmStartSearch.Enabled = True
        tsmStartSearchUid.Enabled = True
        tsmStopSearch.Enabled = False

    End Sub

#End Region

#Region "Function Process Step"

    '************************************************************************
    'Description:   Handle a timeout process step
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tmrProg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrProg.Tick

        'Check if discover process is running
        If Not frmMainMDI.bDiscover Or currDevice = -1 Then Exit Sub

        ' The handler does nothing unless bDiscover is set and currDevice is not -1. waitProg 1
        ' means a step is waiting and counts ticks toward MAX_WAIT; waitProg 2 means the step
        ' answered. Both paths set waitProg back to 0, so each outcome is drawn once.
        If waitProg = 1 Then

            ' One count per tick, so the timeout lasts MAX_WAIT times the timer interval.
            timeoutProg = timeoutProg + 1

            'Check timeout
            If timeoutProg >= MAX_WAIT Then
                'timeout
                sField(1) = " [X] "
                ' Pads sProg with spaces and cuts it to 64 characters; "OK" becomes "OK" plus 62
                ' spaces, and longer text is truncated. Adding one space on each side gives a
                ' 66-character status column.
                sField(9) = " " & Strings.Left(sProg & Space(64), 64) & " " ' State
                ' Rebuilds the whole row from sField(1) to sField(9), separated by "|" and with
                ' "|" at both ends; sField(0) is not part of the row.
                lstPlantDevices.Items.Item(rowIdx).Text = ("|" & sField(1) & "|" & sField(2) & "|" & sField(3) & "|" & sField(4) & "|" & sField(5) & "|" & sField(6) & "|" & sField(7) & "|" & sField(8) & "|" & sField(9) & "|")
                lstPlantDevices.Items.Item(rowIdx).ForeColor = Color.Red
                waitProg = 0

            End If
        ElseIf waitProg = 2 Then

            'Display step 1/2 ok "In progress ..."
            sField(1) = " [P] "
            sField(9) = " " & Strings.Left(sProg & Space(64), 64) & " " ' State
            lstPlantDevices.Items.Item(rowIdx).Text = ("|" & sField(1) & "|" & sField(2) & "|" & sField(3) & "|" & sField(4) & "|" & sField(5) & "|" & sField(6) & "|" & sField(7) & "|" & sField(8) & "|" & sField(9) & "|")
            ' A lime row marks a step that answered in time, and the counters are reset for the
            ' next step.
            lstPlantDevices.Items.Item(rowIdx).ForeColor = Color.Lime
            waitProg = 0
            timeoutProg = 0

        End If

    End Sub

#End Region

#Region "Utility Function "
    '************************************************************************
    'Description:   Move up from current position
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMoveUp.Click
        ' Removes the row above and inserts it after the current row; with rowIdx 3, row 2 is
        ' removed, the current row shifts to index 2, and the old row 2 is inserted at 3. Only
        ' text and colours are carried over.
        Dim bk As Color
        Dim fr As Color
        Dim tx As String

        If rowIdx > 0 Then

            bk = lstPlantDevices.Items(rowIdx - 1).BackColor
            fr = lstPlantDevices.Items(rowIdx - 1).ForeColor
            tx = lstPlantDevices.Items(rowIdx - 1).Text
            lstPlantDevices.Items.RemoveAt(rowIdx - 1)
            lstPlantDevices.Items.Insert(rowIdx, tx)
            lstPlantDevices.Items(rowIdx).ForeColor = fr
            lstPlantDevices.Items(rowIdx).BackColor = bk
            ' rowIdx follows the current row to its new index.
            rowIdx = rowIdx - 1

        End If
    End Sub

    '************************************************************************
    'Description:   Move down from current position
    'Parameters:    none
    'Returns:       none
    'Note:          
    '************************************************************************
    Private Sub tsmMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMoveDown.Click
        ' Moves the current row down only if there is a row after it; with 5 rows, rowIdx 3 moves
        ' to 4, while rowIdx 4 does nothing.
        Dim bk As Color
        Dim fr As Color
        Dim tx As String

        If rowIdx + 1 < lstPlantDevices.Items.Count Then

            bk = lstPlantDevices.Items(rowIdx).BackColor
            fr = lstPlantDevices.Items(rowIdx).ForeColor
            tx = lstPlantDevices.Items(rowIdx).Text
            lstPlantDevices.Items.RemoveAt(rowIdx)
            ' After RemoveAt the old next row sits at rowIdx, so inserting at rowIdx + 1 places
            ' the moved row below it.
            lstPlantDevices.Items.Insert(rowIdx + 1, tx)
            lstPlantDevices.Items(rowIdx + 1).ForeColor = fr
            lstPlantDevices.Items(rowIdx + 1).BackColor = bk
            rowIdx = rowIdx + 1

        End If
    End Sub

#End Region


    Private Sub rbComplete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbComplete.CheckedChanged
        ' The partial-search options can be used only when the complete search is not chosen.
        pnlPartial.Enabled = Not rbComplete.Checked
    End Sub

    Private Sub frmDiscover_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults: complete search, every type box checked, and Stop disabled until a search
        ' starts.
        rbComplete.Checked = True

        chkTipo3.Checked = True
        chkTipo4.Checked = True
        chkTipo5.Checked = True
        chkTipo6.Checked = True
        chkTipo7.Checked = True
        chkTipo8.Checked = True
        chkTipoA.Checked = True
        chkTipoB.Checked = True
        chkTipoC.Checked = True
        chkTipoD.Checked = True
        chkTipoE.Checked = True

        tsmStopSearch.Enabled = False

    End Sub

End Class
