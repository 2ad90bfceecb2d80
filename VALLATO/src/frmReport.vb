''' <summary>
''' Displays stored AVEBus data from AveBusDataSet as plain text. Three table adapters fill the
''' Sniffer, qReportLog and LogImpianto tables, and RefreshReport writes one table's rows into
''' txtMessages and its row count into lblMessagesInDB. Each reload method refills one table and
''' then renders it, ignoring any exception.
''' </summary>
Public Class frmReport

    Public Sub reloadMessages()
        Try
            ' The table is filled before rendering because RefreshReport reads only the in-memory
            ' data set. Any failure leaves the previous text in place.
            SnifferTableAdapter.Fill(AveBusDataSet.Sniffer)
            RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub reloadDevices()
        Try
            qReportLogTableAdapter.Fill(AveBusDataSet.qReportLog)
            ' The column list is split on spaces, so each name must be space-free, and at least
            ' three names are needed.
            RefreshReport("qReportLog", "dataProg DescrDispositivo Messaggio", " Programmed Devices in DB")
        Catch ex As Exception

        End Try
        Return
    End Sub

    Public Sub reloadPlant()
        Try
            LogImpiantoTableAdapter.Fill(AveBusDataSet.LogImpianto)
            RefreshReport("LogImpianto", "dataProg Dispositivo DescrizioneUso", " Plant Channels in DB")
        Catch ex As Exception

        End Try
        Return
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hiding keeps the form and its data set alive for later reload calls.
        Me.Hide()
        frmMainMDI.manageReportMenu(True)
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        reloadMessages()
    End Sub

    Private Sub frmReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.qReportLogTableAdapter.Fill(Me.AveBusDataSet.qReportLog)
        Me.SnifferTableAdapter.Fill(Me.AveBusDataSet.Sniffer)
        Me.LogImpiantoTableAdapter.Fill(Me.AveBusDataSet.LogImpianto)
        RefreshReport()
        RefreshReport()
        RefreshReport()
        lblMessagesInDB.ForeColor = System.Drawing.Color.Black
        lblMessagesInDB.Text = AveBusDataSet.Sniffer.Count & " AVEBus Frames in DB"


    End Sub

    ''' <summary>
    ''' Lists the rows of one table of the data set, three columns a row, and counts them: by
    ''' default the stored frames.
    ''' </summary>
    Private Sub RefreshReport(Optional ByVal table As String = "Sniffer", Optional ByVal columns As String = "DataOra Header Stringa", Optional ByVal what As String = " AVEBus Frames in DB")
        Dim i As Integer
        Dim s As String
        ' With no delimiter, Split breaks on spaces, so the default "DataOra Header Stringa" gives
        ' c(0) to c(2).
        Dim c() As String = Split(columns)
        Dim rows As System.Data.DataRowCollection = AveBusDataSet.Tables(table).Rows
        txtMessages.Text = ""
        For i = 0 To rows.Count - 1
            ' A row with values a, b and c renders as "a : b  - c".
            s = rows(i)(c(0)) & " : " & rows(i)(c(1)) & "  - " & rows(i)(c(2))
            ' Each row is prepended, so the text lists rows in reverse of table order. With an
            ' empty table the box stays blank and the count reads 0.
            txtMessages.Text = s + vbCrLf + txtMessages.Text
        Next
        ' Five rows with the default suffix give "5 AVEBus Frames in DB".
        lblMessagesInDB.Text = rows.Count & what
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The globalForm handler does the deletion. The display is then cleared directly, without
        ' refilling the data set.
        globalForm.CancellaMessaggiMnu_Click(sender, e)
        txtMessages.Text = ""
        lblMessagesInDB.Text = "0 AVEBus Frames in DB"
    End Sub
End Class
