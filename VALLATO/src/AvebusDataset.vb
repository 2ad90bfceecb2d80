' Typed row classes for the Sniffer, TipoDispositivi and qFunzioni tables of AveBusDataSet. Each
' typed property reads or writes one cell through the DataRow indexer, using the column object
' held by the row's owning typed table. Getters cast the stored object to the property's type and
' turn a failed cast into StrongTypingException. The paired IsXNull and SetXNull methods let
' callers test for DBNull or store it without going through that exception. Row instances come
' from their table through a DataRowBuilder, and the constructor caches the typed table that every
' accessor then uses.
Option Strict Off
Option Explicit On

Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class SnifferRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reads and writes the CRC cell as a String through the Sniffer table's column object.
        ''' DebuggerNonUserCode makes the debugger step over this accessor by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CRC() As String
            Get
                ' The Try exists because a DBNull cell cannot be cast to String, and that failure
                ' is the normal way a missing value shows up here.
                Try
                    ' With Option Strict Off this CType is a runtime VB conversion of the boxed
                    ' cell value, so the failure happens at run time rather than being rejected at
                    ' compile time.
                    Return CType(Me(Me.tableSniffer.CRCColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast is rethrown with this DBNull
                    ' message, whatever caused it, and the original stays as the inner exception.
                    ' Callers that must not throw should test IsCRCNull first.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CRC' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events. Any failure the table raises for the value comes out of
                ' this setter.
                Me(Me.tableSniffer.CRCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CRC, applied to the Emitter cell. A stored "A1" comes back as "A1",
        ''' while a DBNull cell makes the getter throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Emitter() As String
            Get
                Try
                    ' The column object comes from the cached Sniffer table, so the lookup goes
                    ' through the table's schema, not through a column-name string.
                    Return CType(Me(Me.tableSniffer.EmitterColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table so the exception identifies which
                    ' cell was empty.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Emitter' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' A non-null string replaces whatever was there, including DBNull. Returning the
                ' cell to DBNull is done with SetEmitterNull.
                Me(Me.tableSniffer.EmitterColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed access to the Destination cell, with the same DBNull-to-StrongTypingException
        ''' behaviour as the other Sniffer string properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Destination() As String
            Get
                Try
                    ' Reading does not change the row state. Only the setter below marks the row
                    ' as modified.
                    Return CType(Me(Me.tableSniffer.DestinationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Destination' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing marks an unchanged row as Modified, so the change is picked up by a
                ' later GetChanges or update pass.
                Me(Me.tableSniffer.DestinationColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed access to the EmitterA cell. Its null state is tested and cleared with
        ''' IsEmitterANull and SetEmitterANull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EmitterA() As String
            Get
                Try
                    ' The cast yields the stored string unchanged; only a non-convertible value
                    ' such as DBNull reaches the Catch.
                    Return CType(Me(Me.tableSniffer.EmitterAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmitterA' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the given string in the EmitterA cell of this row only; other rows in the
                ' table are unaffected.
                Me(Me.tableSniffer.EmitterAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed access to the DestinationA cell. It follows the same rules as Destination but uses
        ''' its own column object and null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DestinationA() As String
            Get
                Try
                    Return CType(Me(Me.tableSniffer.DestinationAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The thrown StrongTypingException carries the original InvalidCastException,
                    ' so the root cause stays available when debugging.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DestinationA' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSniffer.DestinationAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed access to the TipoMsg cell as a String, with the same null-handling contract as
        ''' the other Sniffer properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
         Public Property TipoMsg() As String
            Get
                Try
                    ' When TipoMsg holds DBNull, this cast is the step that fails.
                    Return CType(Me(Me.tableSniffer.TipoMsgColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMsg' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The value is written exactly as given; the row applies no trimming or validation
                ' of its own.
                Me(Me.tableSniffer.TipoMsgColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Integer property of the Sniffer row. If the cell holds 42 the getter returns
        ''' 42. If it holds DBNull the Integer cast fails, because an Integer cannot represent null,
        ''' and StrongTypingException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Lunghezza() As Integer
            Get
                Try
                    ' The boxed cell value is unboxed or converted to Integer here. The Catch only
                    ' sees values that cannot become an Integer.
                    Return CType(Me(Me.tableSniffer.LunghezzaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lunghezza' nella tabella 'Sniffer' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed into the cell. This setter can never store DBNull, so
                ' clearing the length needs SetLunghezzaNull.
                Me(Me.tableSniffer.LunghezzaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when the Dispositivo cell holds DBNull, using DataRow.IsNull on the row's
        ''' default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDispositivoNull() As Boolean
            ' IsNull takes the column object rather than a name, so no string lookup happens on
            ' each call.
            Return Me.IsNull(Me.tableSniffer.DispositivoColumn)
        End Function

        ''' <summary>
        ''' Clears the Dispositivo cell; after this call IsDispositivoNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDispositivoNull()
            ' Convert.DBNull is the same value as DBNull.Value, the marker ADO.NET uses for a
            ' missing cell.
            Me(Me.tableSniffer.DispositivoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Stringa cell holds DBNull. Use it before any typed read of that cell to
        ''' avoid an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStringaNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.StringaColumn)
        End Function

        ''' <summary>
        ''' Sets the Stringa cell to DBNull. Like any indexer write, this fires the column-change
        ''' events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStringaNull()
            Me(Me.tableSniffer.StringaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the DataOra cell, evaluated against the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDataOraNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.DataOraColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in DataOra, which marks an unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDataOraNull()
            Me(Me.tableSniffer.DataOraColumn) = Global.System.Convert.DBNull
        End Sub


        ''' <summary>
        ''' Null test for the Header cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsHeaderNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.HeaderColumn)
        End Function

        ''' <summary>
        ''' Empties the Header cell by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetHeaderNull()
            Me(Me.tableSniffer.HeaderColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the Dati cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDatiNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.DatiColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the Dati cell. A following IsDatiNull call returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDatiNull()
            Me(Me.tableSniffer.DatiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the CRC getter: whenever this returns True, reading CRC throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCRCNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.CRCColumn)
        End Function

        ''' <summary>
        ''' The only way in this class to return CRC to DBNull, because the String setter stores the
        ''' value it is given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCRCNull()
            Me(Me.tableSniffer.CRCColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Emitter getter; check it before reading Emitter on rows that may lack a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEmitterNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.EmitterColumn)
        End Function

        ''' <summary>
        ''' Resets Emitter to DBNull, after which the Emitter getter throws until a value is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEmitterNull()
            Me(Me.tableSniffer.EmitterColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Destination getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDestinationNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.DestinationColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Destination, so IsDestinationNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDestinationNull()
            Me(Me.tableSniffer.DestinationColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the EmitterA getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEmitterANull() As Boolean
            Return Me.IsNull(Me.tableSniffer.EmitterAColumn)
        End Function

        ''' <summary>
        ''' Clears EmitterA by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEmitterANull()
            Me(Me.tableSniffer.EmitterAColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the DestinationA getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDestinationANull() As Boolean
            Return Me.IsNull(Me.tableSniffer.DestinationAColumn)
        End Function

        ''' <summary>
        ''' Clears DestinationA by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDestinationANull()
            Me(Me.tableSniffer.DestinationAColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the TipoMsg getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTipoMsgNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.TipoMsgColumn)
        End Function

        ''' <summary>
        ''' Clears TipoMsg by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTipoMsgNull()
            Me(Me.tableSniffer.TipoMsgColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Lunghezza getter. It is the only way to learn that the length is missing
        ''' without catching an exception, since the getter cannot return a null Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLunghezzaNull() As Boolean
            Return Me.IsNull(Me.tableSniffer.LunghezzaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Lunghezza. The Integer setter cannot do this, because any Integer it
        ''' receives, even 0, is stored as a real value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLunghezzaNull()
            Me(Me.tableSniffer.LunghezzaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TipoDispositiviRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once in the constructor so each accessor reaches its column
        ''' objects without recasting Me.Table.
        ''' </summary>
        Private tableTipoDispositivi As TipoDispositiviDataTable

        ''' <summary>
        ''' Called by the TipoDispositivi table when it creates a row. The DataRowBuilder attaches
        ''' the row to that table, so Me.Table is already set when the next line reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Assumes the builder's table is a TipoDispositiviDataTable; any other table type
            ' makes this cast throw.
            Me.tableTipoDispositivi = CType(Me.Table, TipoDispositiviDataTable)
        End Sub

        ''' <summary>
        ''' The ID getter has no Try, unlike the other getters. A DBNull cell therefore surfaces as
        ''' a plain InvalidCastException, not StrongTypingException, and this class has no IsIDNull
        ''' or SetIDNull pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTipoDispositivi.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assigning an ID writes the cell like any other column. Any uniqueness the table
                ' enforces on it is checked by the table, not here.
                Me(Me.tableTipoDispositivi.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer access to Codice. A stored 3 returns 3, while DBNull throws
        ''' StrongTypingException, so test IsCodiceNull first when the code may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Codice() As Integer
            Get
                Try
                    ' The cast unboxes the stored Integer; DBNull is the case that fails.
                    Return CType(Me(Me.tableTipoDispositivi.CodiceColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Boxes the Integer into the cell. Storing "no code" is done only through
                ' SetCodiceNull.
                Me(Me.tableTipoDispositivi.CodiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of five description columns, L1 to L5, which share identical accessor logic and
        ''' differ only in the column object used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrizioneL1() As String
            Get
                Try
                    ' Returns the stored description string as is.
                    Return CType(Me(Me.tableTipoDispositivi.DescrizioneL1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneL1' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the L1 description; Nothing is passed straight to the indexer without any
                ' handling here.
                Me(Me.tableTipoDispositivi.DescrizioneL1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column L2, read and written under the same DBNull rule as L1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrizioneL2() As String
            Get
                Try
                    ' A DBNull L2 cell fails this cast and lands in the Catch below.
                    Return CType(Me(Me.tableTipoDispositivi.DescrizioneL2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneL2' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTipoDispositivi.DescrizioneL2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column L3; use IsDescrizioneL3Null to check for DBNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrizioneL3() As String
            Get
                Try
                    ' Same cast-then-wrap pattern as the other description columns.
                    Return CType(Me(Me.tableTipoDispositivi.DescrizioneL3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneL3' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTipoDispositivi.DescrizioneL3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column L4, with the same contract as L1 to L3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrizioneL4() As String
            Get
                Try
                    ' A DBNull L4 cell fails this cast and is rethrown as StrongTypingException.
                    Return CType(Me(Me.tableTipoDispositivi.DescrizioneL4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneL4' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTipoDispositivi.DescrizioneL4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column L5, the last of the five, with the same contract.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrizioneL5() As String
            Get
                Try
                    ' A DBNull L5 cell fails this cast and is rethrown as StrongTypingException.
                    Return CType(Me(Me.tableTipoDispositivi.DescrizioneL5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneL5' nella tabella 'TipoDispositivi' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTipoDispositivi.DescrizioneL5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Codice holds DBNull. Check it before reading the Codice property, whose
        ''' Integer cast cannot represent null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.CodiceColumn)
        End Function

        ''' <summary>
        ''' Clears Codice, which the Integer setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCodiceNull()
            Me(Me.tableTipoDispositivi.CodiceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescrizioneL1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDescrizioneL1Null() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.DescrizioneL1Column)
        End Function

        ''' <summary>
        ''' Clears DescrizioneL1 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDescrizioneL1Null()
            Me(Me.tableTipoDispositivi.DescrizioneL1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescrizioneL2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDescrizioneL2Null() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.DescrizioneL2Column)
        End Function

        ''' <summary>
        ''' Clears DescrizioneL2 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDescrizioneL2Null()
            Me(Me.tableTipoDispositivi.DescrizioneL2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescrizioneL3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDescrizioneL3Null() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.DescrizioneL3Column)
        End Function

        ''' <summary>
        ''' Clears DescrizioneL3 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDescrizioneL3Null()
            Me(Me.tableTipoDispositivi.DescrizioneL3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescrizioneL4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDescrizioneL4Null() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.DescrizioneL4Column)
        End Function

        ''' <summary>
        ''' Clears DescrizioneL4 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDescrizioneL4Null()
            Me(Me.tableTipoDispositivi.DescrizioneL4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescrizioneL5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDescrizioneL5Null() As Boolean
            Return Me.IsNull(Me.tableTipoDispositivi.DescrizioneL5Column)
        End Function

        ''' <summary>
        ''' Clears DescrizioneL5, the last of the description null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDescrizioneL5Null()
            Me(Me.tableTipoDispositivi.DescrizioneL5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qFunzioniRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Built by the qFunzioni table through its DataRowBuilder. The constructor caches the
        ''' typed table that all qFunzioni accessors use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the owning table to be a qFunzioniDataTable, and the cached
            ' reference is used by every property that follows.
            Me.tableqFunzioni = CType(Me.Table, qFunzioniDataTable)
        End Sub

        ''' <summary>
        ''' String access to PannelloL1, with DBNull reported as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PannelloL1() As String
            Get
                Try
                    ' Reads through the cached qFunzioni table's column object.
                    Return CType(Me(Me.tableqFunzioni.PannelloL1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PannelloL1' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the given string into this row's PannelloL1 cell.
                Me(Me.tableqFunzioni.PannelloL1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String access to CodiceAVE under the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CodiceAVE() As String
            Get
                Try
                    ' A DBNull CodiceAVE cell fails this cast and is rethrown as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableqFunzioni.CodiceAVEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceAVE' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing fires the column-change events of the qFunzioni table.
                Me(Me.tableqFunzioni.CodiceAVEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike TipoDispositiviRow.ID, this ID getter wraps the cast, so a DBNull ID here raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As Integer
            Get
                Try
                    ' A stored 10 is returned as 10; DBNull fails the Integer cast.
                    Return CType(Me(Me.tableqFunzioni.IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Boxes the Integer into the ID cell.
                Me(Me.tableqFunzioni.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer access to Pannello. Because an Integer cannot hold null, a DBNull cell throws
        ''' rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Pannello() As Integer
            Get
                Try
                    ' Unboxes the stored number, for example 2 returns 2.
                    Return CType(Me(Me.tableqFunzioni.PannelloColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pannello' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the Integer as given; 0 is saved as a real value, not as DBNull.
                Me(Me.tableqFunzioni.PannelloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String access to CodFunzione, with DBNull reported as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CodFunzione() As String
            Get
                Try
                    ' A DBNull CodFunzione cell fails this cast and is rethrown as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableqFunzioni.CodFunzioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodFunzione' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqFunzioni.CodFunzioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column DescrFunzioneL1, which shares its accessor logic with L2 and L3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrFunzioneL1() As String
            Get
                Try
                    ' The cast returns the stored text unchanged.
                    Return CType(Me(Me.tableqFunzioni.DescrFunzioneL1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrFunzioneL1' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqFunzioni.DescrFunzioneL1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column DescrFunzioneL2, with the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrFunzioneL2() As String
            Get
                Try
                    Return CType(Me(Me.tableqFunzioni.DescrFunzioneL2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrFunzioneL2' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqFunzioni.DescrFunzioneL2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Description column DescrFunzioneL3, the last typed property of qFunzioniRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DescrFunzioneL3() As String
            Get
                Try
                    Return CType(Me(Me.tableqFunzioni.DescrFunzioneL3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrFunzioneL3' nella tabella 'qFunzioni' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes L3 through the indexer, which fires the same column-change events as
                ' every other setter in this file.
                Me(Me.tableqFunzioni.DescrFunzioneL3Column) = value
            End Set
        End Property

    End Class

End Class
