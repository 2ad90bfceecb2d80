' Keeps a table of device programming rows in a ListView, saves and loads it as a fixed-width text
' file, and lets the user resend a row with one byte changed. Each row is "|"-delimited: a status,
' an article code, six 24-character channel descriptions and a hex programming string with a
' two-byte checksum; rows wrapped in "[ " and " ]" are labels. Resending is a three-step sequence
' that shares sField, progItem and waitProg: tsmSetProg_Click splits the chosen row, btnAdd_Click
' rebuilds and transmits the bytes and sets waitProg to 1, and tmrProg_Tick marks the row passed
' (P, lime) when waitProg becomes 2, or failed (X, red) after MAX_WAIT ticks. rowIdx, set by mouse
' clicks, is the row that every menu command acts on.
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Windows.Forms

Public Class frmProgOffline

    ''' <summary>
    ''' Index of the row that menu commands act on. A value of -1 means no row, and Remove, SetProg
    ''' and the row label command test for it.
    ''' </summary>
    Dim rowIdx As Integer = -1
    Dim invokedBy As String = ""

    Public sDescr(5) As String

    ''' <summary>
    ''' Exposes waitProg, where 0 is idle, 1 is waiting for a reply and 2 is reply received.
    ''' tmrProg_Tick acts on each value and resets it to 0 once the outcome is resolved.
    ''' </summary>
    Public Property askRemoteProg() As Integer
        Get
            Return waitProg
        End Get
        Set(ByVal Value As Integer)
            waitProg = Value

        End Set
    End Property

    Dim waitProg As Integer = 0
    ''' <summary>
    ''' The last hex string sent by btnAdd_Click, including its checksum. tmrProg_Tick writes it
    ''' into the row's program field.
    ''' </summary>
    Public sProg As String = ""
    ''' <summary>
    ''' Fields of the row being reprogrammed, split on "|": index 1 is the status, 2 the article
    ''' code, 3 to 8 the channel descriptions and 9 the program string. Index 0 is empty because
    ''' every row starts with "|".
    ''' </summary>
    Public sField() As String
    ''' <summary>
    ''' Counts timer ticks while waitProg is 1.
    ''' </summary>
    Dim timeoutProg As Integer
    ''' <summary>
    ''' The ListViewItem being reprogrammed. It is kept so the result lands on that item even after
    ''' rows are moved or inserted.
    ''' </summary>
    Dim progItem As ListViewItem
    Const MAX_WAIT As Integer = 50

    Public Sub updateLanguage()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both mouse buttons record the clicked row in rowIdx; the right button also opens the context
    ''' menu at the pointer.
    ''' </summary>
    Private Sub lstProgMsg_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstProgMsg.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            rowIdx = Me.lstProgMsg.SelectedItems(0).Index

            Dim tmp As ListView = DirectCast(sender, ListView)
            invokedBy = tmp.Name
            mnuDialog.Show(sender, e.Location)

        ElseIf e.Button = System.Windows.Forms.MouseButtons.Left Then
            rowIdx = Me.lstProgMsg.SelectedItems(0).Index

        End If

    End Sub


    ''' <summary>
    ''' Writes the table between the same border and header lines that tsmImport_Click requires,
    ''' with one row text per line. Any failure is reported in a message box, and the file is still
    ''' closed.
    ''' </summary>
    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSave.Click

        dlgSave.InitialDirectory = My.Application.Info.DirectoryPath
        dlgSave.FileName = "*.prg"
        dlgSave.Filter = frmMainMDI.getLanguageText(408, 255) & "|*.prg"
        Dim res As DialogResult = dlgSave.ShowDialog(Me)
        If res = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' FreeFile returns an unused file number for the legacy VB file functions.
        Dim utentiId As Integer = FreeFile()

        Try
            FileOpen(utentiId, dlgSave.FileName, OpenMode.Output)

            Dim tmp As String
            Dim i As Integer
            ' print the codice
            tmp = "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+"
            PrintLine(utentiId, tmp)
            tmp = "| PRG | Codice Art. XYZ  | Descrizione canale 1     | Descrizione canale 2     | Descrizione canale 3     | Descrizione canale 4     | Descrizione canale 5     | Descrizione canale 6     | Stringa di programmazione (completa di CRC)                      |"
            PrintLine(utentiId, tmp)
            tmp = "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+"
            PrintLine(utentiId, tmp)

            For i = 1 To lstProgMsg.Items.Count
                tmp = lstProgMsg.Items(i - 1).Text
                PrintLine(utentiId, tmp)
            Next
            tmp = "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+"
            PrintLine(utentiId, tmp)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            FileClose(utentiId)
            Application.DoEvents()

        End Try
    End Sub

    ''' <summary>
    ''' Resetting rowIdx stops Remove, SetProg and the row label command from addressing a row that
    ''' no longer exists.
    ''' </summary>
    Private Sub tsmClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmClear.Click

        lstProgMsg.Items.Clear()
        rowIdx = -1
        mnuDialog.Visible = False

    End Sub

    ''' <summary>
    ''' Reads a file written by tsmSave_Click and appends its rows to the current list. Errors end
    ''' the import silently, and rows read so far stay in the list.
    ''' </summary>
    Private Sub tsmImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmImport.Click

        Dim utentiId As Integer
        Dim tmp As String = ""
        Dim i As Integer = 0

        dlgOpen.InitialDirectory = My.Application.Info.DirectoryPath
        dlgOpen.FileName = "*.prg"
        dlgOpen.Filter = frmMainMDI.getLanguageText(408, 255) & "|*.prg"
        Dim res As DialogResult = dlgOpen.ShowDialog(Me)
        If res = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        utentiId = FreeFile()


        Try
            FileOpen(utentiId, dlgOpen.FileName, OpenMode.Input)
            tmp = LineInput(utentiId)
            ' The first three lines must match the saved border, header and border exactly, or the
            ' import stops.
            If tmp <> "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+" Then
                Throw New Exception
            End If
            tmp = LineInput(utentiId)
            If tmp <> "| PRG | Codice Art. XYZ  | Descrizione canale 1     | Descrizione canale 2     | Descrizione canale 3     | Descrizione canale 4     | Descrizione canale 5     | Descrizione canale 6     | Stringa di programmazione (completa di CRC)                      |" Then
                Throw New Exception
            End If
            tmp = LineInput(utentiId)
            If tmp <> "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+" Then
                Throw New Exception
            End If
            ' Loop, until end of file.
            tmp = LineInput(utentiId)
            ' A border straight after the header means the table is empty, and that file is
            ' rejected.
            If tmp = "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+" Then
                Throw New Exception
            End If
            Do
                lstProgMsg.Items.Insert(lstProgMsg.Items.Count, tmp)
                ' Label rows get magenta on black. Otherwise the character at column 4 picks the
                ' colour: it is the status letter in "| [P] |", so P gives lime, X gives red and
                ' anything else beige.
                If Microsoft.VisualBasic.Left(tmp, 2) = "[ " And Microsoft.VisualBasic.Right(tmp, 2) = " ]" Then
                    lstProgMsg.Items(lstProgMsg.Items.Count - 1).BackColor = Color.Magenta
                    lstProgMsg.Items(lstProgMsg.Items.Count - 1).ForeColor = Color.Black
                ElseIf Mid(tmp, 4, 1) = "P" Then
                    lstProgMsg.Items(lstProgMsg.Items.Count - 1).ForeColor = Color.Lime
                ElseIf Mid(tmp, 4, 1) = "X" Then
                    lstProgMsg.Items(lstProgMsg.Items.Count - 1).ForeColor = Color.Red
                Else
                    lstProgMsg.Items(lstProgMsg.Items.Count - 1).ForeColor = Color.Beige
                End If
                ' Reading stops at the closing border. A file that ends without one raises an
                ' end-of-file error, which is caught silently, and the rows read so far are kept.
                tmp = LineInput(utentiId)
            Loop Until tmp = "+-----+------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+--------------------------+------------------------------------------------------------------+"

        Catch ex As Exception
        Finally
            FileClose(utentiId)
        End Try
    End Sub

    ''' <summary>
    ''' Closing is cancelled and the form is only hidden, so the list persists. Any pending add step
    ''' is dismissed, and the main form's askDummyProg is cleared.
    ''' </summary>
    Private Sub frmProgOffline_FormClosing(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        rowIdx = -1
        frmMainMDI.askDummyProg = 0
        lblAdd.Visible = False
        pnlAdd.Visible = False
        pnlAddS.Visible = False

        tsmSetProg.Enabled = True
        tsmSave.Enabled = True
        tsmClear.Enabled = True
        tsmImport.Enabled = True
        tsmRemove.Enabled = True

        Me.Hide()
    End Sub

    Private Sub tsmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmRemove.Click

        If rowIdx = -1 Then
            Exit Sub
        End If

        lstProgMsg.Items.RemoveAt(rowIdx)

    End Sub

    ''' <summary>
    ''' Each description is padded or cut to exactly 24 characters to fit its table column. A
    ''' channel whose label is disabled gets "---". For example, "Luce" becomes "Luce" followed by
    ''' 20 spaces.
    ''' </summary>
    Private Sub btnDesc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDesc.Click
        sDescr(0) = Microsoft.VisualBasic.Left(txtDesc1.Text & Space(24), 24)
        If lblCH2.Enabled = True Then
            sDescr(1) = Microsoft.VisualBasic.Left(txtDesc2.Text & Space(24), 24)
        Else
            sDescr(1) = Microsoft.VisualBasic.Left("---" & Space(24), 24)
        End If
        If lblCH3.Enabled = True Then
            sDescr(2) = Microsoft.VisualBasic.Left(txtDesc3.Text & Space(24), 24)
        Else
            sDescr(2) = Microsoft.VisualBasic.Left("---" & Space(24), 24)
        End If
        If lblCH4.Enabled = True Then
            sDescr(3) = Microsoft.VisualBasic.Left(txtDesc4.Text & Space(24), 24)
        Else
            sDescr(3) = Microsoft.VisualBasic.Left("---" & Space(24), 24)
        End If
        If lblCH5.Enabled = True Then
            sDescr(4) = Microsoft.VisualBasic.Left(txtDesc5.Text & Space(24), 24)
        Else
            sDescr(4) = Microsoft.VisualBasic.Left("---" & Space(24), 24)
        End If
        If lblCH6.Enabled = True Then
            sDescr(5) = Microsoft.VisualBasic.Left(txtDesc6.Text & Space(24), 24)
        Else
            sDescr(5) = Microsoft.VisualBasic.Left("---" & Space(24), 24)
        End If

        lblDesc.Visible = False
        pnlDesc.Visible = False
        pnlDescS.Visible = False
        ' The value 3 is passed to the main form through askDummyProg; btnCancel_Click and closing
        ' the form set it to 0 instead.
        frmMainMDI.askDummyProg = 3
    End Sub

    ''' <summary>
    ''' First step of resending. Label rows are refused, the add panel opens, and the menu stays
    ''' locked until btnAdd_Click finishes.
    ''' </summary>
    Private Sub tsmSetProg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSetProg.Click
        Dim val As Byte
        Dim msb As Byte
        Dim lsb As Byte
        Dim i As Integer, crc1 As Integer, crc2 As Integer
        Dim offset As Integer = 2
        Dim checksum As Integer
        Dim inData(35) As Byte

        Dim stmp As String

        If rowIdx < 0 Then
            Return
        End If
        If Microsoft.VisualBasic.Left(lstProgMsg.Items(rowIdx).Text, 2) = "[ " And Microsoft.VisualBasic.Right(lstProgMsg.Items(rowIdx).Text, 2) = " ]" Then
            Exit Sub
        End If

        lblAdd.Visible = True
        pnlAdd.Visible = True
        pnlAddS.Visible = True

        tsmSave.Enabled = False
        tsmSetProg.Enabled = False
        tsmClear.Enabled = False
        tsmImport.Enabled = False
        tsmRemove.Enabled = False


        sField = Split(lstProgMsg.Items(rowIdx).Text, "|", , CompareMethod.Binary)
        progItem = lstProgMsg.Items(rowIdx)
        ' The status becomes pending, but it reaches the row only when tmrProg_Tick rebuilds it.
        sField(1) = " [ ] "
        ' sField(9) starts with a space, so characters 6 and 7 are the two hex digits of the third
        ' byte. For example, " 12AB34..." loads numH = 3 and numL = 4.
        numH.Value = Integer.Parse(Mid(sField(9), 6, 1), System.Globalization.NumberStyles.AllowHexSpecifier)
        numL.Value = Integer.Parse(Mid(sField(9), 7, 1), System.Globalization.NumberStyles.AllowHexSpecifier)

    End Sub

    ''' <summary>
    ''' Polls waitProg on each tick. After MAX_WAIT ticks in state 1 the row is marked X in red, and
    ''' state 2 marks it P in lime. In both cases the row is rebuilt with the sent string and the
    ''' state returns to idle.
    ''' </summary>
    Private Sub tmrProg_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrProg.Tick

        If waitProg = 0 Then
            timeoutProg = 0
        ElseIf waitProg = 1 Then
            timeoutProg += 1
            If timeoutProg >= MAX_WAIT Then
                sField(1) = " [X] "
                sField(9) = " " & Microsoft.VisualBasic.Left(sProg & Space(64), 64) & " "
                ' The result goes to the row that was sent, if it is still in the list. The row
                ' is rebuilt from sField with the string padded to 64 chars plus a space on each
                ' side.
                If progItem IsNot Nothing AndAlso progItem.ListView IsNot Nothing Then
                    progItem.Text = "|" & sField(1) & "|" & sField(2) & "|" & sField(3) & "|" & sField(4) & "|" & sField(5) & "|" & sField(6) & "|" & sField(7) & "|" & sField(8) & "|" & sField(9) & "|"
                    progItem.ForeColor = Color.Red
                End If
                waitProg = 0
            End If
        ElseIf waitProg = 2 Then
            sField(1) = " [P] "
            sField(9) = " " & Microsoft.VisualBasic.Left(sProg & Space(64), 64) & " "
            If progItem IsNot Nothing AndAlso progItem.ListView IsNot Nothing Then
                progItem.Text = "|" & sField(1) & "|" & sField(2) & "|" & sField(3) & "|" & sField(4) & "|" & sField(5) & "|" & sField(6) & "|" & sField(7) & "|" & sField(8) & "|" & sField(9) & "|"
                progItem.ForeColor = Color.Lime
            End If
            waitProg = 0
            timeoutProg = 0
        End If

    End Sub

    ''' <summary>
    ''' Second step of resending: rebuilds the program string with the user's byte, recomputes the
    ''' checksum and sends the bytes. sField and progItem must already be set by tsmSetProg_Click.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim val As Byte
        Dim msb As Byte
        Dim lsb As Byte
        Dim i As Integer, crc1 As Integer, crc2 As Integer
        Dim offset As Integer = 2
        Dim checksum As Integer
        Dim inData(35) As Byte

        Dim stmp As String

        stmp = Trim(sField(9))
        ' Replaces characters 5 and 6 of the trimmed string, which is the same third byte that
        ' tsmSetProg_Click loaded. The string keeps its length only while each value is at most
        ' 15, because Hex then gives one digit.
        stmp = Microsoft.VisualBasic.Left(stmp, 4) & Hex(numH.Value) & Hex(numL.Value) & Mid(stmp, 7)
        ' Drops the old four-digit checksum, which is recomputed below.
        stmp = Microsoft.VisualBasic.Left(stmp, stmp.Length - 4)

        ' Set before sending so that tmrProg_Tick starts counting toward the timeout.
        waitProg = 1

        checksum = 0
        For i = 1 To Len(stmp) Step 2

            ' Converts an ASCII hex digit to its value. '0' to '9' minus 48 give 0 to 9; 'A' to
            ' 'F' minus 48 give 17 to 22, and subtracting 7 more gives 10 to 15. Only uppercase
            ' letters map correctly.
            val = Asc(Mid(stmp, i, 1)) - 48
            If val > 9 Then
                val = val - 7
            End If
            val *= &H10
            lsb = Asc(Mid(stmp, i + 1, 1)) - 48
            If lsb > 9 Then
                lsb = lsb - 7
            End If
            val = val + lsb

            ' Bytes are sent bit-inverted, while the string keeps the plain values; for example,
            ' "01" becomes 254 in inData. For odd i, i \ 2 and (i - 1) \ 2 name the same slot, so
            ' the checksum sums the inverted bytes.
            val = Not val
            inData((i) \ 2) = val

            checksum += inData((i - 1) \ 2)

        Next i

        ' After the loop, i is the string length plus one, so (i - 1) \ 2 is the next free slot.
        ' The 16-bit sum is stored high byte first, and the inverse of each byte is appended to
        ' the string in plain-value form. For example, one data byte "01" gives a sum of 254,
        ' stored as 0 and 254, and appended as "FF01".
        inData((i - 1) \ 2) = checksum \ 256
        stmp = stmp & Format(Not inData((i - 1) \ 2), "X2")
        i += 2

        inData((i - 1) \ 2) = checksum Mod 256
        stmp = stmp & Format(Not inData((i - 1) \ 2), "X2")

        ' Kept so that tmrProg_Tick can write the string into the row whatever the outcome.
        sProg = stmp
        timeoutProg = 0
        lblAdd.Visible = False
        pnlAdd.Visible = False
        pnlAddS.Visible = False

        tsmSetProg.Enabled = True
        tsmSave.Enabled = True
        tsmClear.Enabled = True
        tsmImport.Enabled = True
        tsmRemove.Enabled = True

        ' The byte count Len(stmp) / 2 includes the two checksum bytes.
        Call frmMainMDI.BRALANOR232_Write(inData, 0, Len(stmp) / 2, False, True)
    End Sub

    ''' <summary>
    ''' Opens the label editor with a default text taken from the language table.
    ''' </summary>
    Private Sub tsmDescRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmDescRow.Click

        If rowIdx = -1 Then
            Exit Sub
        End If

        txtRowDesc.Text = frmMainMDI.getLanguageText(411, 255)
        lblRowDesc.Visible = True
        pnlRowDesc.Visible = True
        pnlRowDescS.Visible = True

        txtRowDesc.Focus()
        txtRowDesc.SelectAll()
    End Sub


    Private Sub btnRowOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowOK.Click

        If txtRowDesc.Text.Length = 0 Then
            Exit Sub
        End If

        ' Inserting at rowIdx places the label above the selected row. The "[ ... ]" form is what
        ' import, save and SetProg recognise as a label.
        lstProgMsg.Items.Insert(rowIdx, "[ " & txtRowDesc.Text & " ]")
        lstProgMsg.Items(rowIdx).BackColor = Color.Magenta
        lstProgMsg.Items(rowIdx).ForeColor = Color.Black

        lblRowDesc.Visible = False
        pnlRowDesc.Visible = False
        pnlRowDescS.Visible = False
    End Sub

    Private Sub btnRowCanc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowCanc.Click
        lblRowDesc.Visible = False
        pnlRowDesc.Visible = False
        pnlRowDescS.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lblDesc.Visible = False
        pnlDesc.Visible = False
        pnlDescS.Visible = False
        frmMainMDI.askDummyProg = 0

    End Sub

    ''' <summary>
    ''' Moves the selected row up by taking out the row above and reinserting it after. Only text
    ''' and colours carry over, because Insert creates a fresh item.
    ''' </summary>
    Private Sub tsmMoveUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmMoveUp.Click
        Dim tmpBg As Color
        Dim tmpFg As Color
        Dim tmp As String

        If rowIdx <= 0 Then
            Exit Sub
        End If
        tmpBg = lstProgMsg.Items(rowIdx - 1).BackColor
        tmpFg = lstProgMsg.Items(rowIdx - 1).ForeColor
        tmp = lstProgMsg.Items(rowIdx - 1).Text

        lstProgMsg.Items.RemoveAt(rowIdx - 1)
        lstProgMsg.Items.Insert(rowIdx, tmp)

        lstProgMsg.Items(rowIdx).ForeColor = tmpFg
        lstProgMsg.Items(rowIdx).BackColor = tmpBg

    End Sub

    ''' <summary>
    ''' Moves the selected row down by reinserting it one place later. After RemoveAt, index rowIdx
    ''' + 1 lies just past the former next row.
    ''' </summary>
    Private Sub tsmMoveDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmMoveDown.Click

        Dim tmpBg As Color
        Dim tmpFg As Color
        Dim tmp As String

        If rowIdx + 1 >= lstProgMsg.Items.Count Then
            Exit Sub
        End If
        tmpBg = lstProgMsg.Items(rowIdx).BackColor
        tmpFg = lstProgMsg.Items(rowIdx).ForeColor
        tmp = lstProgMsg.Items(rowIdx).Text

        lstProgMsg.Items.RemoveAt(rowIdx)
        lstProgMsg.Items.Insert(rowIdx + 1, tmp)

        lstProgMsg.Items(rowIdx + 1).ForeColor = tmpFg
        lstProgMsg.Items(rowIdx + 1).BackColor = tmpBg


    End Sub

    ''' <summary>
    ''' Decodes the row's program string into bytes in the main form's rxMessage buffer, at slot
    ''' idxPtrIN starting from column 2, and then advances idxPtrIN.
    ''' </summary>
    Private Sub lstProgMsg_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstProgMsg.MouseDoubleClick
        Dim sData As String = ""
        Dim k As Integer, i As Integer = 2
        Dim temp(50, 35) As Byte
        Dim sField() As String

        ' if nothing is selected simply exit
        If lstProgMsg.Items.Count = 0 Then
            Exit Sub
        End If

        ' if row is not a programmazione riga then esci
        If Len(lstProgMsg.Items(rowIdx).Text) < 14 Then
            Exit Sub
        End If

        sField = Split(lstProgMsg.Items(rowIdx).Text, "|", , CompareMethod.Binary)
        If Len(sField(9)) < 14 Then
            Exit Sub
        End If

        ' Pairs start at character 2 to skip the leading space, and the trailing padding becomes
        ' blank pairs that Trim removes. For example, " 0A1B" plus padding gives "0A 1B", stored
        ' as 10 and 27 in columns 2 and 3.
        For k = 2 To Len(sField(9)) Step 2
            sData = sData & Mid(sField(9), k, 2) & " "
        Next
        sData = Trim(sData)
        For k = 1 To Len(sData) Step 3
            frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, i) = Integer.Parse(Mid(sData, k, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
            i += 1
        Next
        ' After the copy, column 1 is set to column 3 plus one and column 7 to 145, overwriting
        ' the decoded bytes in those columns.
        frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, 1) = frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, 3) + 1
        frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, 7) = 145
        k = (frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, 6) And &HF) * 16 + ((frmMainMDI.rxMessage(frmMainMDI.idxPtrIN, 6) And &HF0) / 16)

        frmMainMDI.idxPtrIN += 1

        Exit Sub

    End Sub

 
End Class
