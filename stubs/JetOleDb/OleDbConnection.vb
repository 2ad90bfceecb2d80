' STAND-IN for the Jet 4.0 OleDb provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), compiled into
' VALLATO from this source: Mono's OleDb throws "OleDb is not implemented". Only what the program calls.
' The database is SQLite, through Mono.Data.Sqlite, kept in the file the connection string names
' (AVEBus.mdb holds SQLite, not Jet). Provider and password are ignored; the file name is matched in
' any case. A missing file is made from AVEBus.sql (in the folder of the file, else the program's
' folder); with no AVEBus.sql either, Open fails as Jet does.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private Shared ReadOnly createLock As New Object
        Private connString As String = ""
        Friend sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(value As String)
                connString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder With {.ConnectionString = connString}
                If Not builder.ContainsKey("Data Source") Then Return ""
                Return CStr(builder("Data Source")).Trim()
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If sqlite Is Nothing Then Return ConnectionState.Closed
                Return sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim fileName As String = databaseFile()
            sqlite = New SqliteConnection("Data Source=" & fileName & ";FailIfMissing=True")
            sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If sqlite Is Nothing Then Return
            sqlite.Close()
            sqlite = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ''' <summary>
        ''' The SQLite file for the Data Source: backslashes as the path separator, |DataDirectory|
        ''' expanded, the file name matched in any case, made from AVEBus.sql when it is missing.
        ''' </summary>
        Private Function databaseFile() As String
            Dim source As String = DataSource.Replace("\"c, Path.DirectorySeparatorChar)
            If source = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            source = Path.GetFullPath(source.Replace("|DataDirectory|", dataDirectory & Path.DirectorySeparatorChar))

            Dim folder As String = Path.GetDirectoryName(source)
            SyncLock createLock
                If Directory.Exists(folder) Then
                    For Each candidate As String In Directory.GetFiles(folder)
                        If String.Equals(Path.GetFileName(candidate), Path.GetFileName(source), StringComparison.OrdinalIgnoreCase) Then Return candidate
                    Next
                End If
                createDatabase(source)
            End SyncLock
            Return source
        End Function

        ''' <summary>
        ''' Makes the database file from the script AVEBus.sql, written under a temporary name and
        ''' renamed when complete, so a failed script leaves no file behind.
        ''' </summary>
        Private Shared Sub createDatabase(fileName As String)
            Dim script As String = Path.Combine(Path.GetDirectoryName(fileName), "AVEBus.sql")
            If Not File.Exists(script) Then script = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AVEBus.sql")
            If Not File.Exists(script) OrElse Not Directory.Exists(Path.GetDirectoryName(fileName)) Then
                Throw New FileNotFoundException("Could not find file '" & fileName & "'.", fileName)
            End If

            Dim partFile As String = fileName & ".part"
            If File.Exists(partFile) Then File.Delete(partFile)
            Using conn As New SqliteConnection("Data Source=" & partFile)
                conn.Open()
                Using trans As SqliteTransaction = conn.BeginTransaction()
                    Using cmd As New SqliteCommand(File.ReadAllText(script), conn, trans)
                        cmd.ExecuteNonQuery()
                    End Using
                    trans.Commit()
                End Using
            End Using
            File.Move(partFile, fileName)
        End Sub
    End Class

End Namespace
