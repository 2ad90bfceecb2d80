Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AveBusDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AveBusDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableFunzPannelli As FunzPannelliDataTable
    
    Private tableInitConf As InitConfDataTable
    
    Private tableLinguaMenu As LinguaMenuDataTable
    
    Private tableLogImpianto As LogImpiantoDataTable
    
    Private tableLogMessaggi As LogMessaggiDataTable
    
    Private tablePannelli As PannelliDataTable
    
    Private tableParamPannelli As ParamPannelliDataTable
    
    Private tableSniffer As SnifferDataTable
    
    Private tableTipoDispositivi As TipoDispositiviDataTable
    
    Private tableqFunzioni As qFunzioniDataTable
    
    Private tableqPannelli As qPannelliDataTable
    
    Private tableqParametri As qParametriDataTable
    
    Private tableqReportLog As qReportLogDataTable
    
    Private tablecmdABAN02 As cmdABAN02DataTable
    
    Private tableConfPannelli As ConfPannelliDataTable
    
    Private tablecmd44XABXLX As cmd44XABXLXDataTable
    
    Private tableRoutine As RoutineDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FunzPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New FunzPannelliDataTable(ds.Tables("FunzPannelli")))
            End If
            If (Not (ds.Tables("InitConf")) Is Nothing) Then
                MyBase.Tables.Add(New InitConfDataTable(ds.Tables("InitConf")))
            End If
            If (Not (ds.Tables("LinguaMenu")) Is Nothing) Then
                MyBase.Tables.Add(New LinguaMenuDataTable(ds.Tables("LinguaMenu")))
            End If
            If (Not (ds.Tables("LogImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New LogImpiantoDataTable(ds.Tables("LogImpianto")))
            End If
            If (Not (ds.Tables("LogMessaggi")) Is Nothing) Then
                MyBase.Tables.Add(New LogMessaggiDataTable(ds.Tables("LogMessaggi")))
            End If
            If (Not (ds.Tables("Pannelli")) Is Nothing) Then
                MyBase.Tables.Add(New PannelliDataTable(ds.Tables("Pannelli")))
            End If
            If (Not (ds.Tables("ParamPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New ParamPannelliDataTable(ds.Tables("ParamPannelli")))
            End If
            If (Not (ds.Tables("Sniffer")) Is Nothing) Then
                MyBase.Tables.Add(New SnifferDataTable(ds.Tables("Sniffer")))
            End If
            If (Not (ds.Tables("TipoDispositivi")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDispositiviDataTable(ds.Tables("TipoDispositivi")))
            End If
            If (Not (ds.Tables("qFunzioni")) Is Nothing) Then
                MyBase.Tables.Add(New qFunzioniDataTable(ds.Tables("qFunzioni")))
            End If
            If (Not (ds.Tables("qPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New qPannelliDataTable(ds.Tables("qPannelli")))
            End If
            If (Not (ds.Tables("qParametri")) Is Nothing) Then
                MyBase.Tables.Add(New qParametriDataTable(ds.Tables("qParametri")))
            End If
            If (Not (ds.Tables("qReportLog")) Is Nothing) Then
                MyBase.Tables.Add(New qReportLogDataTable(ds.Tables("qReportLog")))
            End If
            If (Not (ds.Tables("cmdABAN02")) Is Nothing) Then
                MyBase.Tables.Add(New cmdABAN02DataTable(ds.Tables("cmdABAN02")))
            End If
            If (Not (ds.Tables("ConfPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New ConfPannelliDataTable(ds.Tables("ConfPannelli")))
            End If
            If (Not (ds.Tables("cmd44XABXLX")) Is Nothing) Then
                MyBase.Tables.Add(New cmd44XABXLXDataTable(ds.Tables("cmd44XABXLX")))
            End If
            If (Not (ds.Tables("Routine")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineDataTable(ds.Tables("Routine")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FunzPannelli() As FunzPannelliDataTable
        Get
            Return Me.tableFunzPannelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InitConf() As InitConfDataTable
        Get
            Return Me.tableInitConf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LinguaMenu() As LinguaMenuDataTable
        Get
            Return Me.tableLinguaMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogImpianto() As LogImpiantoDataTable
        Get
            Return Me.tableLogImpianto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogMessaggi() As LogMessaggiDataTable
        Get
            Return Me.tableLogMessaggi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pannelli() As PannelliDataTable
        Get
            Return Me.tablePannelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParamPannelli() As ParamPannelliDataTable
        Get
            Return Me.tableParamPannelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sniffer() As SnifferDataTable
        Get
            Return Me.tableSniffer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoDispositivi() As TipoDispositiviDataTable
        Get
            Return Me.tableTipoDispositivi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qFunzioni() As qFunzioniDataTable
        Get
            Return Me.tableqFunzioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qPannelli() As qPannelliDataTable
        Get
            Return Me.tableqPannelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qParametri() As qParametriDataTable
        Get
            Return Me.tableqParametri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qReportLog() As qReportLogDataTable
        Get
            Return Me.tableqReportLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cmdABAN02() As cmdABAN02DataTable
        Get
            Return Me.tablecmdABAN02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfPannelli() As ConfPannelliDataTable
        Get
            Return Me.tableConfPannelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cmd44XABXLX() As cmd44XABXLXDataTable
        Get
            Return Me.tablecmd44XABXLX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Routine() As RoutineDataTable
        Get
            Return Me.tableRoutine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AveBusDataSet = CType(MyBase.Clone,AveBusDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FunzPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New FunzPannelliDataTable(ds.Tables("FunzPannelli")))
            End If
            If (Not (ds.Tables("InitConf")) Is Nothing) Then
                MyBase.Tables.Add(New InitConfDataTable(ds.Tables("InitConf")))
            End If
            If (Not (ds.Tables("LinguaMenu")) Is Nothing) Then
                MyBase.Tables.Add(New LinguaMenuDataTable(ds.Tables("LinguaMenu")))
            End If
            If (Not (ds.Tables("LogImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New LogImpiantoDataTable(ds.Tables("LogImpianto")))
            End If
            If (Not (ds.Tables("LogMessaggi")) Is Nothing) Then
                MyBase.Tables.Add(New LogMessaggiDataTable(ds.Tables("LogMessaggi")))
            End If
            If (Not (ds.Tables("Pannelli")) Is Nothing) Then
                MyBase.Tables.Add(New PannelliDataTable(ds.Tables("Pannelli")))
            End If
            If (Not (ds.Tables("ParamPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New ParamPannelliDataTable(ds.Tables("ParamPannelli")))
            End If
            If (Not (ds.Tables("Sniffer")) Is Nothing) Then
                MyBase.Tables.Add(New SnifferDataTable(ds.Tables("Sniffer")))
            End If
            If (Not (ds.Tables("TipoDispositivi")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDispositiviDataTable(ds.Tables("TipoDispositivi")))
            End If
            If (Not (ds.Tables("qFunzioni")) Is Nothing) Then
                MyBase.Tables.Add(New qFunzioniDataTable(ds.Tables("qFunzioni")))
            End If
            If (Not (ds.Tables("qPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New qPannelliDataTable(ds.Tables("qPannelli")))
            End If
            If (Not (ds.Tables("qParametri")) Is Nothing) Then
                MyBase.Tables.Add(New qParametriDataTable(ds.Tables("qParametri")))
            End If
            If (Not (ds.Tables("qReportLog")) Is Nothing) Then
                MyBase.Tables.Add(New qReportLogDataTable(ds.Tables("qReportLog")))
            End If
            If (Not (ds.Tables("cmdABAN02")) Is Nothing) Then
                MyBase.Tables.Add(New cmdABAN02DataTable(ds.Tables("cmdABAN02")))
            End If
            If (Not (ds.Tables("ConfPannelli")) Is Nothing) Then
                MyBase.Tables.Add(New ConfPannelliDataTable(ds.Tables("ConfPannelli")))
            End If
            If (Not (ds.Tables("cmd44XABXLX")) Is Nothing) Then
                MyBase.Tables.Add(New cmd44XABXLXDataTable(ds.Tables("cmd44XABXLX")))
            End If
            If (Not (ds.Tables("Routine")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineDataTable(ds.Tables("Routine")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFunzPannelli = CType(MyBase.Tables("FunzPannelli"),FunzPannelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFunzPannelli) Is Nothing) Then
                Me.tableFunzPannelli.InitVars
            End If
        End If
        Me.tableInitConf = CType(MyBase.Tables("InitConf"),InitConfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInitConf) Is Nothing) Then
                Me.tableInitConf.InitVars
            End If
        End If
        Me.tableLinguaMenu = CType(MyBase.Tables("LinguaMenu"),LinguaMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinguaMenu) Is Nothing) Then
                Me.tableLinguaMenu.InitVars
            End If
        End If
        Me.tableLogImpianto = CType(MyBase.Tables("LogImpianto"),LogImpiantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogImpianto) Is Nothing) Then
                Me.tableLogImpianto.InitVars
            End If
        End If
        Me.tableLogMessaggi = CType(MyBase.Tables("LogMessaggi"),LogMessaggiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogMessaggi) Is Nothing) Then
                Me.tableLogMessaggi.InitVars
            End If
        End If
        Me.tablePannelli = CType(MyBase.Tables("Pannelli"),PannelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePannelli) Is Nothing) Then
                Me.tablePannelli.InitVars
            End If
        End If
        Me.tableParamPannelli = CType(MyBase.Tables("ParamPannelli"),ParamPannelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParamPannelli) Is Nothing) Then
                Me.tableParamPannelli.InitVars
            End If
        End If
        Me.tableSniffer = CType(MyBase.Tables("Sniffer"),SnifferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSniffer) Is Nothing) Then
                Me.tableSniffer.InitVars
            End If
        End If
        Me.tableTipoDispositivi = CType(MyBase.Tables("TipoDispositivi"),TipoDispositiviDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoDispositivi) Is Nothing) Then
                Me.tableTipoDispositivi.InitVars
            End If
        End If
        Me.tableqFunzioni = CType(MyBase.Tables("qFunzioni"),qFunzioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqFunzioni) Is Nothing) Then
                Me.tableqFunzioni.InitVars
            End If
        End If
        Me.tableqPannelli = CType(MyBase.Tables("qPannelli"),qPannelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqPannelli) Is Nothing) Then
                Me.tableqPannelli.InitVars
            End If
        End If
        Me.tableqParametri = CType(MyBase.Tables("qParametri"),qParametriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqParametri) Is Nothing) Then
                Me.tableqParametri.InitVars
            End If
        End If
        Me.tableqReportLog = CType(MyBase.Tables("qReportLog"),qReportLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqReportLog) Is Nothing) Then
                Me.tableqReportLog.InitVars
            End If
        End If
        Me.tablecmdABAN02 = CType(MyBase.Tables("cmdABAN02"),cmdABAN02DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecmdABAN02) Is Nothing) Then
                Me.tablecmdABAN02.InitVars
            End If
        End If
        Me.tableConfPannelli = CType(MyBase.Tables("ConfPannelli"),ConfPannelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfPannelli) Is Nothing) Then
                Me.tableConfPannelli.InitVars
            End If
        End If
        Me.tablecmd44XABXLX = CType(MyBase.Tables("cmd44XABXLX"),cmd44XABXLXDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecmd44XABXLX) Is Nothing) Then
                Me.tablecmd44XABXLX.InitVars
            End If
        End If
        Me.tableRoutine = CType(MyBase.Tables("Routine"),RoutineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutine) Is Nothing) Then
                Me.tableRoutine.InitVars
            End If
        End If
    End Sub
    
End Class
