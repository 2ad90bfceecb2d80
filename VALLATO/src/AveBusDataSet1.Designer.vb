Option Strict Off
Option Explicit On

Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qPannelliDataTable
        Inherits Global.System.Data.TypedTableBase(Of qPannelliRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodiceAVE As Global.System.Data.DataColumn
        
        Private columnPannelloL1 As Global.System.Data.DataColumn
        
        Private columnPannelloL2 As Global.System.Data.DataColumn
        
        Private columnPannelloL3 As Global.System.Data.DataColumn
        
        Private columnImmagine As Global.System.Data.DataColumn
        
        Private columnTipoPannHex As Global.System.Data.DataColumn
        
        Private columnCodAVEBusHex As Global.System.Data.DataColumn
        
        Private columnNrFunzioni As Global.System.Data.DataColumn
        
        Private columnNrParametri As Global.System.Data.DataColumn
        
        Private columnNrCanali As Global.System.Data.DataColumn
        
        Private columnCodAVEBusDec As Global.System.Data.DataColumn
        
        Private columnParVersion As Global.System.Data.DataColumn
        
        Private columnTipoDescL1 As Global.System.Data.DataColumn
        
        Private columnTipoDescL2 As Global.System.Data.DataColumn
        
        Private columnTipoDescL3 As Global.System.Data.DataColumn
        
        Private columnLimiteIndirizzo As Global.System.Data.DataColumn
        
        Private columnPannelloL4 As Global.System.Data.DataColumn
        
        Private columnTipoDescL4 As Global.System.Data.DataColumn
        
        Private columnPannelloL5 As Global.System.Data.DataColumn
        
        Private columnTipoDescL5 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qPannelliRowChanged As qPannelliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qPannelliRowDeleting As qPannelliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qPannelliRowDeleted As qPannelliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddqPannelliRow(ByVal row As qPannelliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddqPannelliRow( _
                    ByVal ID As Integer,  _
                    ByVal CodiceAVE As String,  _
                    ByVal PannelloL1 As String,  _
                    ByVal PannelloL2 As String,  _
                    ByVal PannelloL3 As String,  _
                    ByVal Immagine As String,  _
                    ByVal TipoPannHex As String,  _
                    ByVal CodAVEBusHex As String,  _
                    ByVal NrFunzioni As Integer,  _
                    ByVal NrParametri As Integer,  _
                    ByVal NrCanali As Integer,  _
                    ByVal CodAVEBusDec As Integer,  _
                    ByVal ParVersion As Integer,  _
                    ByVal TipoDescL1 As String,  _
                    ByVal TipoDescL2 As String,  _
                    ByVal TipoDescL3 As String,  _
                    ByVal LimiteIndirizzo As Integer,  _
                    ByVal PannelloL4 As String,  _
                    ByVal TipoDescL4 As String,  _
                    ByVal PannelloL5 As String,  _
                    ByVal TipoDescL5 As String) As qPannelliRow
            Dim rowqPannelliRow As qPannelliRow = CType(Me.NewRow,qPannelliRow)
            Dim columnValuesArray() As Object = New Object() {ID, CodiceAVE, PannelloL1, PannelloL2, PannelloL3, Immagine, TipoPannHex, CodAVEBusHex, NrFunzioni, NrParametri, NrCanali, CodAVEBusDec, ParVersion, TipoDescL1, TipoDescL2, TipoDescL3, LimiteIndirizzo, PannelloL4, TipoDescL4, PannelloL5, TipoDescL5}
            rowqPannelliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqPannelliRow)
            Return rowqPannelliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qPannelliDataTable = CType(MyBase.Clone,qPannelliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qPannelliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodiceAVE = MyBase.Columns("CodiceAVE")
            Me.columnPannelloL1 = MyBase.Columns("PannelloL1")
            Me.columnPannelloL2 = MyBase.Columns("PannelloL2")
            Me.columnPannelloL3 = MyBase.Columns("PannelloL3")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnTipoPannHex = MyBase.Columns("TipoPannHex")
            Me.columnCodAVEBusHex = MyBase.Columns("CodAVEBusHex")
            Me.columnNrFunzioni = MyBase.Columns("NrFunzioni")
            Me.columnNrParametri = MyBase.Columns("NrParametri")
            Me.columnNrCanali = MyBase.Columns("NrCanali")
            Me.columnCodAVEBusDec = MyBase.Columns("CodAVEBusDec")
            Me.columnParVersion = MyBase.Columns("ParVersion")
            Me.columnTipoDescL1 = MyBase.Columns("TipoDescL1")
            Me.columnTipoDescL2 = MyBase.Columns("TipoDescL2")
            Me.columnTipoDescL3 = MyBase.Columns("TipoDescL3")
            Me.columnLimiteIndirizzo = MyBase.Columns("LimiteIndirizzo")
            Me.columnPannelloL4 = MyBase.Columns("PannelloL4")
            Me.columnTipoDescL4 = MyBase.Columns("TipoDescL4")
            Me.columnPannelloL5 = MyBase.Columns("PannelloL5")
            Me.columnTipoDescL5 = MyBase.Columns("TipoDescL5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodiceAVE = New Global.System.Data.DataColumn("CodiceAVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceAVE)
            Me.columnPannelloL1 = New Global.System.Data.DataColumn("PannelloL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL1)
            Me.columnPannelloL2 = New Global.System.Data.DataColumn("PannelloL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL2)
            Me.columnPannelloL3 = New Global.System.Data.DataColumn("PannelloL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL3)
            Me.columnImmagine = New Global.System.Data.DataColumn("Immagine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine)
            Me.columnTipoPannHex = New Global.System.Data.DataColumn("TipoPannHex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPannHex)
            Me.columnCodAVEBusHex = New Global.System.Data.DataColumn("CodAVEBusHex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAVEBusHex)
            Me.columnNrFunzioni = New Global.System.Data.DataColumn("NrFunzioni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrFunzioni)
            Me.columnNrParametri = New Global.System.Data.DataColumn("NrParametri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrParametri)
            Me.columnNrCanali = New Global.System.Data.DataColumn("NrCanali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrCanali)
            Me.columnCodAVEBusDec = New Global.System.Data.DataColumn("CodAVEBusDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAVEBusDec)
            Me.columnParVersion = New Global.System.Data.DataColumn("ParVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParVersion)
            Me.columnTipoDescL1 = New Global.System.Data.DataColumn("TipoDescL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDescL1)
            Me.columnTipoDescL2 = New Global.System.Data.DataColumn("TipoDescL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDescL2)
            Me.columnTipoDescL3 = New Global.System.Data.DataColumn("TipoDescL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDescL3)
            Me.columnLimiteIndirizzo = New Global.System.Data.DataColumn("LimiteIndirizzo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteIndirizzo)
            Me.columnPannelloL4 = New Global.System.Data.DataColumn("PannelloL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL4)
            Me.columnTipoDescL4 = New Global.System.Data.DataColumn("TipoDescL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDescL4)
            Me.columnPannelloL5 = New Global.System.Data.DataColumn("PannelloL5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL5)
            Me.columnTipoDescL5 = New Global.System.Data.DataColumn("TipoDescL5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDescL5)
            Me.columnCodiceAVE.MaxLength = 50
            Me.columnPannelloL1.MaxLength = 80
            Me.columnPannelloL2.MaxLength = 80
            Me.columnPannelloL3.MaxLength = 80
            Me.columnImmagine.MaxLength = 150
            Me.columnTipoPannHex.MaxLength = 2
            Me.columnCodAVEBusHex.MaxLength = 4
            Me.columnTipoDescL1.MaxLength = 80
            Me.columnTipoDescL2.MaxLength = 80
            Me.columnTipoDescL3.MaxLength = 80
            Me.columnPannelloL4.MaxLength = 80
            Me.columnTipoDescL4.MaxLength = 80
            Me.columnPannelloL5.ReadOnly = true
            Me.columnTipoDescL5.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewqPannelliRow() As qPannelliRow
            Return CType(Me.NewRow,qPannelliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qPannelliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qPannelliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qPannelliRowChanged(Me, New qPannelliRowChangeEvent(CType(e.Row,qPannelliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qPannelliRowChanging(Me, New qPannelliRowChangeEvent(CType(e.Row,qPannelliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qPannelliRowDeleted(Me, New qPannelliRowChangeEvent(CType(e.Row,qPannelliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qPannelliRowDeleting(Me, New qPannelliRowChangeEvent(CType(e.Row,qPannelliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveqPannelliRow(ByVal row As qPannelliRow)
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
            attribute2.FixedValue = "qPannelliDataTable"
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
    Partial Public Class qParametriDataTable
        Inherits Global.System.Data.TypedTableBase(Of qParametriRow)
        
        Private columnPannelloL1 As Global.System.Data.DataColumn
        
        Private columnCodiceAVE As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPannello As Global.System.Data.DataColumn
        
        Private columnParametro As Global.System.Data.DataColumn
        
        Private columnValoreParametro As Global.System.Data.DataColumn
        
        Private columnDescrParametroL1 As Global.System.Data.DataColumn
        
        Private columnDescrParametroL2 As Global.System.Data.DataColumn
        
        Private columnDescrParametroL3 As Global.System.Data.DataColumn
        
        Private columnDefault As Global.System.Data.DataColumn
        
        Private columnDescrParametroL4 As Global.System.Data.DataColumn
        
        Private columnDescrParametroL5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qParametri"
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
        Public ReadOnly Property PannelloL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannelloL1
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PannelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPannello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParametroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValoreParametroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoreParametro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrParametroL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrParametroL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrParametroL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrParametroL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrParametroL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrParametroL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrParametroL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrParametroL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrParametroL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrParametroL5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qParametriRow
            Get
                Return CType(Me.Rows(index),qParametriRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qParametriRowChanging As qParametriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qParametriRowChanged As qParametriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qParametriRowDeleting As qParametriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event qParametriRowDeleted As qParametriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddqParametriRow(ByVal row As qParametriRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
