Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qReportLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of qReportLogRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrDispositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrDispositivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dataProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataProg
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qReportLogRow
            Get
                Return CType(Me.Rows(index),qReportLogRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddqReportLogRow(ByVal row As qReportLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddqReportLogRow( _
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
                    ByVal IDPann As Integer,  _
                    ByVal ConfPannelli_NrFunzioni As Integer,  _
                    ByVal ConfPannelli_NrParametri As Integer,  _
                    ByVal NrCanali As Integer,  _
                    ByVal TipoPannHex As String,  _
                    ByVal CodAVEBusHex As String,  _
                    ByVal CodAVEBusDec As Integer,  _
                    ByVal ParVersion As Integer,  _
                    ByVal TipoDescL1 As String,  _
                    ByVal TipoDescL2 As String,  _
                    ByVal TipoDescL3 As String,  _
                    ByVal LimiteIndirizzo As Integer,  _
                    ByVal Pannelli_ID As Integer,  _
                    ByVal PannelloL1 As String,  _
                    ByVal PannelloL2 As String,  _
                    ByVal PannelloL3 As String,  _
                    ByVal CodiceAVE As String,  _
                    ByVal Immagine As String,  _
                    ByVal Pannelli_NrFunzioni As Short,  _
                    ByVal Pannelli_NrParametri As Short,  _
                    ByVal DescrDispositivo As String,  _
                    ByVal dataProg As String) As qReportLogRow
            Dim rowqReportLogRow As qReportLogRow = CType(Me.NewRow,qReportLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descrizione, Messaggio, Send, Dest, SendAdd, DestAdd, Type, AVECode, IndirizzoCh, FunzioneCh, Param1, Param2, Param3, Param4, Param5, Param6, PannID, IDPann, ConfPannelli_NrFunzioni, ConfPannelli_NrParametri, NrCanali, TipoPannHex, CodAVEBusHex, CodAVEBusDec, ParVersion, TipoDescL1, TipoDescL2, TipoDescL3, LimiteIndirizzo, Pannelli_ID, PannelloL1, PannelloL2, PannelloL3, CodiceAVE, Immagine, Pannelli_NrFunzioni, Pannelli_NrParametri, DescrDispositivo, dataProg}
            rowqReportLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqReportLogRow)
            Return rowqReportLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qReportLogDataTable = CType(MyBase.Clone,qReportLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qReportLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLogMessaggi_ID = MyBase.Columns("LogMessaggi_ID")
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
            Me.columnIDPann = MyBase.Columns("IDPann")
            Me.columnConfPannelli_NrFunzioni = MyBase.Columns("ConfPannelli_NrFunzioni")
            Me.columnConfPannelli_NrParametri = MyBase.Columns("ConfPannelli_NrParametri")
            Me.columnNrCanali = MyBase.Columns("NrCanali")
            Me.columnTipoPannHex = MyBase.Columns("TipoPannHex")
            Me.columnCodAVEBusHex = MyBase.Columns("CodAVEBusHex")
            Me.columnCodAVEBusDec = MyBase.Columns("CodAVEBusDec")
            Me.columnParVersion = MyBase.Columns("ParVersion")
            Me.columnTipoDescL1 = MyBase.Columns("TipoDescL1")
            Me.columnTipoDescL2 = MyBase.Columns("TipoDescL2")
            Me.columnTipoDescL3 = MyBase.Columns("TipoDescL3")
            Me.columnLimiteIndirizzo = MyBase.Columns("LimiteIndirizzo")
            Me.columnPannelli_ID = MyBase.Columns("Pannelli_ID")
            Me.columnPannelloL1 = MyBase.Columns("PannelloL1")
            Me.columnPannelloL2 = MyBase.Columns("PannelloL2")
            Me.columnPannelloL3 = MyBase.Columns("PannelloL3")
            Me.columnCodiceAVE = MyBase.Columns("CodiceAVE")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnPannelli_NrFunzioni = MyBase.Columns("Pannelli_NrFunzioni")
            Me.columnPannelli_NrParametri = MyBase.Columns("Pannelli_NrParametri")
            Me.columnDescrDispositivo = MyBase.Columns("DescrDispositivo")
            Me.columndataProg = MyBase.Columns("dataProg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLogMessaggi_ID = New Global.System.Data.DataColumn("LogMessaggi_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogMessaggi_ID)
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
            Me.columnIDPann = New Global.System.Data.DataColumn("IDPann", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPann)
            Me.columnConfPannelli_NrFunzioni = New Global.System.Data.DataColumn("ConfPannelli_NrFunzioni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfPannelli_NrFunzioni)
            Me.columnConfPannelli_NrParametri = New Global.System.Data.DataColumn("ConfPannelli_NrParametri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfPannelli_NrParametri)
            Me.columnNrCanali = New Global.System.Data.DataColumn("NrCanali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrCanali)
            Me.columnTipoPannHex = New Global.System.Data.DataColumn("TipoPannHex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPannHex)
            Me.columnCodAVEBusHex = New Global.System.Data.DataColumn("CodAVEBusHex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAVEBusHex)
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
            Me.columnPannelli_ID = New Global.System.Data.DataColumn("Pannelli_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelli_ID)
            Me.columnPannelloL1 = New Global.System.Data.DataColumn("PannelloL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL1)
            Me.columnPannelloL2 = New Global.System.Data.DataColumn("PannelloL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL2)
            Me.columnPannelloL3 = New Global.System.Data.DataColumn("PannelloL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelloL3)
            Me.columnCodiceAVE = New Global.System.Data.DataColumn("CodiceAVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceAVE)
            Me.columnImmagine = New Global.System.Data.DataColumn("Immagine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine)
            Me.columnPannelli_NrFunzioni = New Global.System.Data.DataColumn("Pannelli_NrFunzioni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelli_NrFunzioni)
            Me.columnPannelli_NrParametri = New Global.System.Data.DataColumn("Pannelli_NrParametri", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannelli_NrParametri)
            Me.columnDescrDispositivo = New Global.System.Data.DataColumn("DescrDispositivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrDispositivo)
            Me.columndataProg = New Global.System.Data.DataColumn("dataProg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataProg)
            Me.columnLogMessaggi_ID.AutoIncrement = true
            Me.columnLogMessaggi_ID.AutoIncrementSeed = -1
            Me.columnLogMessaggi_ID.AutoIncrementStep = -1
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
            Me.columnTipoPannHex.MaxLength = 2
            Me.columnCodAVEBusHex.MaxLength = 4
            Me.columnTipoDescL1.MaxLength = 80
            Me.columnTipoDescL2.MaxLength = 80
            Me.columnTipoDescL3.MaxLength = 80
            Me.columnPannelloL1.MaxLength = 80
            Me.columnPannelloL2.MaxLength = 80
            Me.columnPannelloL3.MaxLength = 80
            Me.columnCodiceAVE.MaxLength = 50
            Me.columnImmagine.MaxLength = 150
            Me.columnDescrDispositivo.MaxLength = 255
            Me.columndataProg.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewqReportLogRow() As qReportLogRow
            Return CType(Me.NewRow,qReportLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qReportLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qReportLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qReportLogRowChangedEvent) Is Nothing) Then
                RaiseEvent qReportLogRowChanged(Me, New qReportLogRowChangeEvent(CType(e.Row,qReportLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qReportLogRowChangingEvent) Is Nothing) Then
                RaiseEvent qReportLogRowChanging(Me, New qReportLogRowChangeEvent(CType(e.Row,qReportLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qReportLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent qReportLogRowDeleted(Me, New qReportLogRowChangeEvent(CType(e.Row,qReportLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qReportLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent qReportLogRowDeleting(Me, New qReportLogRowChangeEvent(CType(e.Row,qReportLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveqReportLogRow(ByVal row As qReportLogRow)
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
            attribute2.FixedValue = "qReportLogDataTable"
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
    Partial Public Class cmdABAN02DataTable
        Inherits Global.System.Data.TypedTableBase(Of cmdABAN02Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDevice As Global.System.Data.DataColumn
        
        Private columnSubdevice As Global.System.Data.DataColumn
        
        Private columnCommand As Global.System.Data.DataColumn
        
        Private columnDescriptionL1 As Global.System.Data.DataColumn
        
        Private columnDescriptionL2 As Global.System.Data.DataColumn
        
        Private columnDescriptionL3 As Global.System.Data.DataColumn
        
        Private columnDescriptionL4 As Global.System.Data.DataColumn
        
        Private columnDescriptionL5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cmdABAN02"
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
        
    End Class
    
End Class
