Option Strict Off
Option Explicit On

Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LogMessaggiDataTable
        Inherits Global.System.Data.TypedTableBase(Of LogMessaggiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLogMessaggiRow( _
                    ByVal Descrizione As String,  _
                    ByVal Messaggio As String,  _
                    ByVal Send As String,  _
                    ByVal Dest As String,  _
                    ByVal SendAdd As String,  _
                    ByVal DestAdd As String,  _
                    ByVal Type As String,  _
                    ByVal AVECode As String,  _
                    ByVal IndirizzoCh As String,  _
                    ByVal FunzioneCh As String,  _
                    ByVal Param1 As String,  _
                    ByVal Param2 As String,  _
                    ByVal Param3 As String,  _
                    ByVal Param4 As String,  _
                    ByVal Param5 As String,  _
                    ByVal Param6 As String,  _
                    ByVal PannID As Integer,  _
                    ByVal DescrDispositivo As String,  _
                    ByVal dataProg As String) As LogMessaggiRow
            Dim rowLogMessaggiRow As LogMessaggiRow = CType(Me.NewRow,LogMessaggiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descrizione, Messaggio, Send, Dest, SendAdd, DestAdd, Type, AVECode, IndirizzoCh, FunzioneCh, Param1, Param2, Param3, Param4, Param5, Param6, PannID, DescrDispositivo, dataProg}
            rowLogMessaggiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLogMessaggiRow)
            Return rowLogMessaggiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As LogMessaggiRow
            Return CType(Me.Rows.Find(New Object() {ID}),LogMessaggiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogMessaggiDataTable = CType(MyBase.Clone,LogMessaggiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogMessaggiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnMessaggio = MyBase.Columns("Messaggio")
            Me.columnSend = MyBase.Columns("Send")
            Me.columnDest = MyBase.Columns("Dest")
            Me.columnSendAdd = MyBase.Columns("SendAdd")
            Me.columnDestAdd = MyBase.Columns("DestAdd")
            Me.columnType = MyBase.Columns("Type")
            Me.columnAVECode = MyBase.Columns("AVECode")
            Me.columnIndirizzoCh = MyBase.Columns("IndirizzoCh")
            Me.columnFunzioneCh = MyBase.Columns("FunzioneCh")
            Me.columnParam1 = MyBase.Columns("Param1")
            Me.columnParam2 = MyBase.Columns("Param2")
            Me.columnParam3 = MyBase.Columns("Param3")
            Me.columnParam4 = MyBase.Columns("Param4")
            Me.columnParam5 = MyBase.Columns("Param5")
            Me.columnParam6 = MyBase.Columns("Param6")
            Me.columnPannID = MyBase.Columns("PannID")
            Me.columnDescrDispositivo = MyBase.Columns("DescrDispositivo")
            Me.columndataProg = MyBase.Columns("dataProg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnMessaggio = New Global.System.Data.DataColumn("Messaggio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessaggio)
            Me.columnSend = New Global.System.Data.DataColumn("Send", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSend)
            Me.columnDest = New Global.System.Data.DataColumn("Dest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest)
            Me.columnSendAdd = New Global.System.Data.DataColumn("SendAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendAdd)
            Me.columnDestAdd = New Global.System.Data.DataColumn("DestAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestAdd)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnAVECode = New Global.System.Data.DataColumn("AVECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVECode)
            Me.columnIndirizzoCh = New Global.System.Data.DataColumn("IndirizzoCh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoCh)
            Me.columnFunzioneCh = New Global.System.Data.DataColumn("FunzioneCh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunzioneCh)
            Me.columnParam1 = New Global.System.Data.DataColumn("Param1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam1)
            Me.columnParam2 = New Global.System.Data.DataColumn("Param2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam2)
            Me.columnParam3 = New Global.System.Data.DataColumn("Param3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam3)
            Me.columnParam4 = New Global.System.Data.DataColumn("Param4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam4)
            Me.columnParam5 = New Global.System.Data.DataColumn("Param5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam5)
            Me.columnParam6 = New Global.System.Data.DataColumn("Param6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam6)
            Me.columnPannID = New Global.System.Data.DataColumn("PannID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannID)
            Me.columnDescrDispositivo = New Global.System.Data.DataColumn("DescrDispositivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrDispositivo)
            Me.columndataProg = New Global.System.Data.DataColumn("dataProg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataProg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDescrizione.MaxLength = 80
            Me.columnMessaggio.MaxLength = 100
            Me.columnSend.MaxLength = 50
            Me.columnDest.MaxLength = 50
            Me.columnSendAdd.MaxLength = 50
            Me.columnDestAdd.MaxLength = 50
            Me.columnType.MaxLength = 50
            Me.columnAVECode.MaxLength = 50
            Me.columnIndirizzoCh.MaxLength = 50
            Me.columnFunzioneCh.MaxLength = 50
            Me.columnParam1.MaxLength = 50
            Me.columnParam2.MaxLength = 50
            Me.columnParam3.MaxLength = 50
            Me.columnParam4.MaxLength = 50
            Me.columnParam5.MaxLength = 50
            Me.columnParam6.MaxLength = 50
            Me.columndataProg.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLogMessaggiRow() As LogMessaggiRow
            Return CType(Me.NewRow,LogMessaggiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogMessaggiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogMessaggiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LogMessaggiRowChangedEvent) Is Nothing) Then
                RaiseEvent LogMessaggiRowChanged(Me, New LogMessaggiRowChangeEvent(CType(e.Row,LogMessaggiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LogMessaggiRowChangingEvent) Is Nothing) Then
                RaiseEvent LogMessaggiRowChanging(Me, New LogMessaggiRowChangeEvent(CType(e.Row,LogMessaggiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LogMessaggiRowDeletedEvent) Is Nothing) Then
                RaiseEvent LogMessaggiRowDeleted(Me, New LogMessaggiRowChangeEvent(CType(e.Row,LogMessaggiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LogMessaggiRowDeletingEvent) Is Nothing) Then
                RaiseEvent LogMessaggiRowDeleting(Me, New LogMessaggiRowChangeEvent(CType(e.Row,LogMessaggiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLogMessaggiRow(ByVal row As LogMessaggiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AveBusDataSet = New AveBusDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LogMessaggiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PannelliDataTable
        Inherits Global.System.Data.TypedTableBase(Of PannelliRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPannelloL1 As Global.System.Data.DataColumn
        
        Private columnPannelloL2 As Global.System.Data.DataColumn
        
        Private columnPannelloL3 As Global.System.Data.DataColumn
        
        Private columnCodiceAVE As Global.System.Data.DataColumn
        
        Private columnImmagine As Global.System.Data.DataColumn
        
        Private columnNrFunzioni As Global.System.Data.DataColumn
        
        Private columnNrParametri As Global.System.Data.DataColumn
        
        Private columnPannelloL4 As Global.System.Data.DataColumn
        
        Private columnPannelloL5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pannelli"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceAVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceAVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImmagineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmagine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrFunzioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrFunzioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrParametriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrParametri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PannelliRow
            Get
                Return CType(Me.Rows(index),PannelliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PannelliRowChanging As PannelliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PannelliRowChanged As PannelliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PannelliRowDeleting As PannelliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PannelliRowDeleted As PannelliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPannelliRow(ByVal row As PannelliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPannelliRow( _
                    ByVal ID As Integer,  _
                    ByVal PannelloL1 As String,  _
                    ByVal PannelloL2 As String,  _
                    ByVal PannelloL3 As String,  _
                    ByVal CodiceAVE As String,  _
                    ByVal Immagine As String,  _
                    ByVal NrFunzioni As Short,  _
                    ByVal NrParametri As Short,  _
                    ByVal PannelloL4 As String,  _
                    ByVal PannelloL5 As String) As PannelliRow
            Dim rowPannelliRow As PannelliRow = CType(Me.NewRow,PannelliRow)
            Dim columnValuesArray() As Object = New Object() {ID, PannelloL1, PannelloL2, PannelloL3, CodiceAVE, Immagine, NrFunzioni, NrParametri, PannelloL4, PannelloL5}
            rowPannelliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPannelliRow)
            Return rowPannelliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As PannelliRow
            Return CType(Me.Rows.Find(New Object() {ID}),PannelliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PannelliDataTable = CType(MyBase.Clone,PannelliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PannelliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPannelloL1 = MyBase.Columns("PannelloL1")
            Me.columnPannelloL2 = MyBase.Columns("PannelloL2")
            Me.columnPannelloL3 = MyBase.Columns("PannelloL3")
            Me.columnCodiceAVE = MyBase.Columns("CodiceAVE")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnNrFunzioni = MyBase.Columns("NrFunzioni")
            Me.columnNrParametri = MyBase.Columns("NrParametri")
            Me.columnPannelloL4 = MyBase.Columns("PannelloL4")
            Me.columnPannelloL5 = MyBase.Columns("PannelloL5")
        End Sub
        
    End Class
    
End Class
