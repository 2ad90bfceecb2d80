''' <summary>
''' Lists log records from the qReportLog query in the dgwLog grid and lets the user delete the
''' selected one. On load and after each delete, the table adapter refills the dataset table behind
''' the grid. A delete asks for confirmation through the main MDI form's message box, then runs two
''' DELETE statements through sqlExecute. sqlExecute opens a new OleDb connection to avebus.mdb in
''' the application folder for every statement.
''' </summary>
Public Class frmGestioneLog

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub frmGestioneLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.QReportLogTableAdapter.Fill(Me.AveBusDataSet.qReportLog)
        Me.QReportLogTableAdapter.Fill(Me.AveBusDataSet.qReportLog)
        dgwLog.Refresh()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding rather than closing keeps this form instance alive for reuse.
        Me.Hide()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim ret As MsgBoxResult

        ' With no selected row there is no ID to delete, so nothing is asked.
        If dgwLog.SelectedRows.Count = 0 Then Exit Sub

        frmMainMDI.MsgBox1.clearVal()
        ' Only the first selected row is used, even when several are selected.
        frmMainMDI.newMsgBox(Color.Blue, frmMainMDI.getLanguageText(107, 255), frmMainMDI.getLanguageText(234, 255) & " " & dgwLog.SelectedRows(0).Cells("ID").Value.ToString & ")", My.Resources.iDatabase, True, False)
        frmMainMDI.MsgBox1.Focus()

        ' This waits until the user answers the message box.
        ret = frmMainMDI.MsgBox1.retValWait()

        ' Any answer other than No or Cancel goes on to the delete.
        If ret = MsgBoxResult.No Or ret = MsgBoxResult.Cancel Then Exit Sub

        Dim idLog As Long
        ' If the ID cell does not parse as a Long, nothing is deleted, but the grid is still
        ' refreshed.
        If Long.TryParse(dgwLog.SelectedRows(0).Cells("ID").Value.ToString, idLog) Then
            sqlExecute("DELETE * FROM LogMessaggi WHERE ID = " & idLog.ToString, Me)
            ' Rows of LogImpianto that point to this log through IDLog are removed with it.
            sqlExecute("DELETE * FROM LogImpianto WHERE IDLog = " & idLog.ToString, Me)
        End If
        refreshData()
    End Sub

    Public Sub refreshData()
        Me.QReportLogTableAdapter.Fill(Me.AveBusDataSet.qReportLog)
        dgwLog.Refresh()
    End Sub

    Public Function sqlExecute(ByVal [sql] As String, ByVal owner As IWin32Window) As Boolean
        ' -- Funzione di utilita che, dato un comando sql, lo esegue sul
        ' -- database e ritorna true/false se ha completato l'operazione
        Dim ret As Integer = 0


        'file di collegamento a database access
        Dim strcon As String

        ' -- COSTRUISCO LA STRINGA DI CONNESSIONE ----------------------------------
        ' -- verso il DB in Access -------------------------------------------------


        strcon = _
              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\avebus.mdb';"
        strcon = strcon & "Jet OLEDB:Database Password='<db-password>';"

        Dim myconn As New OleDb.OleDbConnection(strcon)
        Dim mycmd As New OleDb.OleDbCommand

        Try
            myconn.Open()


            With mycmd
                .Connection = myconn
                .CommandText = [sql]
                ' ExecuteNonQuery returns the number of rows affected, which decides the return
                ' value.
                ret = .ExecuteNonQuery()
            End With


            myconn.Close()
        Catch ex As Exception
            myconn.Close()
            MessageBox.Show(owner, ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' False covers both a reported error and a statement that touched no rows, so callers
        ' cannot tell them apart.
        Return (ret <> 0)

    End Function
End Class
