' Handles error frames and economizer readings received from the device, and routes the save
' dialog to one of two log exports. readErrMsg consumes one row of the rxErrMessage buffer at
' idxPtrErrOUT, turns its event bytes into a hex dump, and posts it through addMessageToList. It
' then advances idxPtrErrOUT, wrapping it to 0. ECOupdateVal parses a pipe-separated message whose
' first field selects which economizer labels and gauges are updated.
Imports System.IO.Ports
Imports System.Globalization
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math
Imports VALLATO.Strings
Imports System.Management
Imports System.Net.Sockets
Imports System.ComponentModel

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    Private Sub readErrMsg() 'ELAB_ERR
        Dim cnt As Integer
        Dim line As String = ""
        Dim lines As String = ""

        'La sequenza di lettura in rxErrMessage(nListErrors, 1) è il numero di eventi.
        Try
            Dim stringa As String, buff_tmp As String, t As DateTime
            Const OFFS_START As Integer = 2 'primo elemento dell'array con il codice di errore.
            Const NUM_EVNT_ADDR As Integer = 1 'indirizzo che indica il numero di record eventi da leggere in questa cella dell'array
            ' Column 1 of the current row holds the event count, and the bytes start at column 2,
            ' so a count of 3 reads columns 2 to 4; a count of 0 makes the loop run zero times.
            For cnt = OFFS_START To (rxErrMessage(idxPtrErrOUT, NUM_EVNT_ADDR) + OFFS_START - 1)
                ' leggo l'evento
                line += Microsoft.VisualBasic.Right("00" & Hex(rxErrMessage(idxPtrErrOUT, cnt)), 2)
                lines += Microsoft.VisualBasic.Right("00" & Hex(rxErrMessage(idxPtrErrOUT, cnt)), 2) & " "
            Next cnt

            ' aggiunta per eliminare gli spazi in eccesso
            lines = Trim(lines)
            ' end di aggiunta

            ' trasmetto error a gestMsg
            t = Now
            buff_tmp = "*** UNKNOWN FRAME ERROR *** " & " " & "(" & Trim((System.DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff ", CultureInfo.CurrentUICulture())).ToString) & ")"
            stringa = buff_tmp
            buff_tmp = Trim(lines)
            ' The timestamped heading and the space-separated hex dump go to the message list as
            ' separate arguments.
            addMessageToList(stringa, buff_tmp, True)
        Catch ex As Exception
            ' On any failure the parsing state is cleared and a localized message box shows the
            ' exception text.
            line = ""

            ' reset variabili
            AveAnswerPrgMsg = Nothing
            AveMsg = Nothing
            AvePrgMsg = Nothing
            SerialString = ""

            'gestione MsgBox che sostituisce la libreria AveNewgen
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(155, 255) & " " & getLanguageText(24, 255) & " " & ex.Message, My.Resources.iCancel, False, False)
        Finally
            ' Runs in Finally, so the read index advances even when reading fails and a bad row is
            ' never read again.
            idxPtrErrOUT = idxPtrErrOUT + 1

            ' The wrap happens only after the index exceeds UABC_44xABTMSO, so that value itself
            ' is still a valid row.
            If idxPtrErrOUT > UABC_44xABTMSO Then idxPtrErrOUT = 0
        End Try
    End Sub

    Public Sub ECOupdateVal(ByVal msg As String)
        Dim strCode As String = Microsoft.VisualBasic.Left(msg, 3)
        Dim array() As String = Split(msg, "|")
        Select Case array(0)
            Case "[P]"
                ' Values above 32768 are treated as signed 16-bit, so 65000 becomes -536, shown as
                ' -5.36.
                If CDbl(array(1)) > 32768 Then array(1) = -(65536 - CDbl(array(1)))
                economizer.lblP1.Text = (Integer.Parse(array(1)) / 100).ToString
                economizer.gaugekW.Value = Integer.Parse(array(1)) / 100
                If CDbl(array(2)) > 32768 Then array(2) = -(65536 - CDbl(array(2)))
                economizer.lblP2.Text = (Integer.Parse(array(2)) / 100).ToString
                economizer.gaugekVar.Value = Integer.Parse(array(2)) / 100
                economizer.lblE1.Text = (Integer.Parse(array(3)) / 10).ToString
                economizer.lblE2.Text = (Integer.Parse(array(4)) / 10).ToString
                economizer.lblE3.Text = (Integer.Parse(array(5)) / 10).ToString
            Case "[T]"
                ' A raw 2048 marks an invalid temperature; any other value is divided by 10, so
                ' 235 shows 23.5.
                If CDbl(array(1)) <> 2048.0 Then
                    economizer.lblT1.Text = (Integer.Parse(array(1)) / 10).ToString
                Else
                    economizer.lblT1.Text = "Error"
                End If

                If CDbl(array(2)) <> 2048.0 Then
                    economizer.lblT2.Text = (Integer.Parse(array(2)) / 10).ToString
                Else
                    economizer.lblT2.Text = "Error"
                End If

            ' Counter fields are shown unscaled, and any unknown tag changes nothing.
            Case "[C]"
                economizer.lblC1.Text = array(1).ToString
                economizer.lblC2.Text = array(2).ToString
                economizer.lblC3.Text = array(3).ToString
                economizer.lblC4.Text = array(4).ToString
        End Select
    End Sub

    ' usata da ELAB_PRG

    ' usata da PROGRAMMING

    ' usata da PROGRAMMING

    'Dichiarazione form finestre figlie

    Private Sub dlgSave_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles dlgSave.FileOk
        ' Any iSaveType other than 1 or 2 makes accepting the dialog do nothing.
        If iSaveType = 1 Then 'exporting plant devices
            esportaLogDispositivi()
        ElseIf iSaveType = 2 Then 'exporting the event log
            esportaLogImpianto()
        End If
    End Sub

End Class
