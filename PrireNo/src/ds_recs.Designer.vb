Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_recs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds_recs
    Inherits Global.System.Data.DataSet
    
    Private tableRecords As RecordsDataTable
    
    Private tablerlx As rlxDataTable
    
    Private tablerlx1 As rlx1DataTable
    
    Private tablerlx2 As rlx2DataTable
    
    Private tableemps1 As emps1DataTable
    
    Private tabletags1 As tags1DataTable
    
    Private tableemps As empsDataTable
    
    Private tabletags As tagsDataTable
    
    Private tablerec_info As rec_infoDataTable
    
    Private tablerlx_calc As rlx_calcDataTable
    
    Private tablerlx_res As rlx_resDataTable
    
    Private tablerlx_retard As rlx_retardDataTable
    
    Private tabletags_unk As tags_unkDataTable
    
    Private relationem2rec As Global.System.Data.DataRelation
    
    Private relationt2rec As Global.System.Data.DataRelation
    
    Private relatione2res As Global.System.Data.DataRelation
    
    Private relationt2res As Global.System.Data.DataRelation
    
    Private relatione2rkx As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Records")) Is Nothing) Then
                MyBase.Tables.Add(New RecordsDataTable(ds.Tables("Records")))
            End If
            If (Not (ds.Tables("rlx")) Is Nothing) Then
                MyBase.Tables.Add(New rlxDataTable(ds.Tables("rlx")))
            End If
            If (Not (ds.Tables("rlx1")) Is Nothing) Then
                MyBase.Tables.Add(New rlx1DataTable(ds.Tables("rlx1")))
            End If
            If (Not (ds.Tables("rlx2")) Is Nothing) Then
                MyBase.Tables.Add(New rlx2DataTable(ds.Tables("rlx2")))
            End If
            If (Not (ds.Tables("emps1")) Is Nothing) Then
                MyBase.Tables.Add(New emps1DataTable(ds.Tables("emps1")))
            End If
            If (Not (ds.Tables("tags1")) Is Nothing) Then
                MyBase.Tables.Add(New tags1DataTable(ds.Tables("tags1")))
            End If
            If (Not (ds.Tables("emps")) Is Nothing) Then
                MyBase.Tables.Add(New empsDataTable(ds.Tables("emps")))
            End If
            If (Not (ds.Tables("tags")) Is Nothing) Then
                MyBase.Tables.Add(New tagsDataTable(ds.Tables("tags")))
            End If
            If (Not (ds.Tables("rec_info")) Is Nothing) Then
                MyBase.Tables.Add(New rec_infoDataTable(ds.Tables("rec_info")))
            End If
            If (Not (ds.Tables("rlx_calc")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_calcDataTable(ds.Tables("rlx_calc")))
            End If
            If (Not (ds.Tables("rlx_res")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_resDataTable(ds.Tables("rlx_res")))
            End If
            If (Not (ds.Tables("rlx_retard")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_retardDataTable(ds.Tables("rlx_retard")))
            End If
            If (Not (ds.Tables("tags_unk")) Is Nothing) Then
                MyBase.Tables.Add(New tags_unkDataTable(ds.Tables("tags_unk")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Records() As RecordsDataTable
        Get
            Return Me.tableRecords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx() As rlxDataTable
        Get
            Return Me.tablerlx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx1() As rlx1DataTable
        Get
            Return Me.tablerlx1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx2() As rlx2DataTable
        Get
            Return Me.tablerlx2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emps1() As emps1DataTable
        Get
            Return Me.tableemps1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tags1() As tags1DataTable
        Get
            Return Me.tabletags1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emps() As empsDataTable
        Get
            Return Me.tableemps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tags() As tagsDataTable
        Get
            Return Me.tabletags
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rec_info() As rec_infoDataTable
        Get
            Return Me.tablerec_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx_calc() As rlx_calcDataTable
        Get
            Return Me.tablerlx_calc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx_res() As rlx_resDataTable
        Get
            Return Me.tablerlx_res
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlx_retard() As rlx_retardDataTable
        Get
            Return Me.tablerlx_retard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tags_unk() As tags_unkDataTable
        Get
            Return Me.tabletags_unk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_recs = CType(MyBase.Clone,ds_recs)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Records")) Is Nothing) Then
                MyBase.Tables.Add(New RecordsDataTable(ds.Tables("Records")))
            End If
            If (Not (ds.Tables("rlx")) Is Nothing) Then
                MyBase.Tables.Add(New rlxDataTable(ds.Tables("rlx")))
            End If
            If (Not (ds.Tables("rlx1")) Is Nothing) Then
                MyBase.Tables.Add(New rlx1DataTable(ds.Tables("rlx1")))
            End If
            If (Not (ds.Tables("rlx2")) Is Nothing) Then
                MyBase.Tables.Add(New rlx2DataTable(ds.Tables("rlx2")))
            End If
            If (Not (ds.Tables("emps1")) Is Nothing) Then
                MyBase.Tables.Add(New emps1DataTable(ds.Tables("emps1")))
            End If
            If (Not (ds.Tables("tags1")) Is Nothing) Then
                MyBase.Tables.Add(New tags1DataTable(ds.Tables("tags1")))
            End If
            If (Not (ds.Tables("emps")) Is Nothing) Then
                MyBase.Tables.Add(New empsDataTable(ds.Tables("emps")))
            End If
            If (Not (ds.Tables("tags")) Is Nothing) Then
                MyBase.Tables.Add(New tagsDataTable(ds.Tables("tags")))
            End If
            If (Not (ds.Tables("rec_info")) Is Nothing) Then
                MyBase.Tables.Add(New rec_infoDataTable(ds.Tables("rec_info")))
            End If
            If (Not (ds.Tables("rlx_calc")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_calcDataTable(ds.Tables("rlx_calc")))
            End If
            If (Not (ds.Tables("rlx_res")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_resDataTable(ds.Tables("rlx_res")))
            End If
            If (Not (ds.Tables("rlx_retard")) Is Nothing) Then
                MyBase.Tables.Add(New rlx_retardDataTable(ds.Tables("rlx_retard")))
            End If
            If (Not (ds.Tables("tags_unk")) Is Nothing) Then
                MyBase.Tables.Add(New tags_unkDataTable(ds.Tables("tags_unk")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRecords = CType(MyBase.Tables("Records"),RecordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecords) Is Nothing) Then
                Me.tableRecords.InitVars
            End If
        End If
        Me.tablerlx = CType(MyBase.Tables("rlx"),rlxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx) Is Nothing) Then
                Me.tablerlx.InitVars
            End If
        End If
        Me.tablerlx1 = CType(MyBase.Tables("rlx1"),rlx1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx1) Is Nothing) Then
                Me.tablerlx1.InitVars
            End If
        End If
        Me.tablerlx2 = CType(MyBase.Tables("rlx2"),rlx2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx2) Is Nothing) Then
                Me.tablerlx2.InitVars
            End If
        End If
        Me.tableemps1 = CType(MyBase.Tables("emps1"),emps1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableemps1) Is Nothing) Then
                Me.tableemps1.InitVars
            End If
        End If
        Me.tabletags1 = CType(MyBase.Tables("tags1"),tags1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletags1) Is Nothing) Then
                Me.tabletags1.InitVars
            End If
        End If
        Me.tableemps = CType(MyBase.Tables("emps"),empsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemps) Is Nothing) Then
                Me.tableemps.InitVars
            End If
        End If
        Me.tabletags = CType(MyBase.Tables("tags"),tagsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletags) Is Nothing) Then
                Me.tabletags.InitVars
            End If
        End If
        Me.tablerec_info = CType(MyBase.Tables("rec_info"),rec_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerec_info) Is Nothing) Then
                Me.tablerec_info.InitVars
            End If
        End If
        Me.tablerlx_calc = CType(MyBase.Tables("rlx_calc"),rlx_calcDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx_calc) Is Nothing) Then
                Me.tablerlx_calc.InitVars
            End If
        End If
        Me.tablerlx_res = CType(MyBase.Tables("rlx_res"),rlx_resDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx_res) Is Nothing) Then
                Me.tablerlx_res.InitVars
            End If
        End If
        Me.tablerlx_retard = CType(MyBase.Tables("rlx_retard"),rlx_retardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlx_retard) Is Nothing) Then
                Me.tablerlx_retard.InitVars
            End If
        End If
        Me.tabletags_unk = CType(MyBase.Tables("tags_unk"),tags_unkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletags_unk) Is Nothing) Then
                Me.tabletags_unk.InitVars
            End If
        End If
        Me.relationem2rec = Me.Relations("em2rec")
        Me.relationt2rec = Me.Relations("t2rec")
        Me.relatione2res = Me.Relations("e2res")
        Me.relationt2res = Me.Relations("t2res")
        Me.relatione2rkx = Me.Relations("e2rkx")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_recs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_recs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRecords = New RecordsDataTable()
        MyBase.Tables.Add(Me.tableRecords)
        Me.tablerlx = New rlxDataTable(false)
        MyBase.Tables.Add(Me.tablerlx)
        Me.tablerlx1 = New rlx1DataTable()
        MyBase.Tables.Add(Me.tablerlx1)
        Me.tablerlx2 = New rlx2DataTable()
        MyBase.Tables.Add(Me.tablerlx2)
        Me.tableemps1 = New emps1DataTable()
        MyBase.Tables.Add(Me.tableemps1)
        Me.tabletags1 = New tags1DataTable()
        MyBase.Tables.Add(Me.tabletags1)
        Me.tableemps = New empsDataTable()
        MyBase.Tables.Add(Me.tableemps)
        Me.tabletags = New tagsDataTable()
        MyBase.Tables.Add(Me.tabletags)
        Me.tablerec_info = New rec_infoDataTable(false)
        MyBase.Tables.Add(Me.tablerec_info)
        Me.tablerlx_calc = New rlx_calcDataTable()
        MyBase.Tables.Add(Me.tablerlx_calc)
        Me.tablerlx_res = New rlx_resDataTable(false)
        MyBase.Tables.Add(Me.tablerlx_res)
        Me.tablerlx_retard = New rlx_retardDataTable()
        MyBase.Tables.Add(Me.tablerlx_retard)
        Me.tabletags_unk = New tags_unkDataTable()
        MyBase.Tables.Add(Me.tabletags_unk)
        Me.relationem2rec = New Global.System.Data.DataRelation("em2rec", New Global.System.Data.DataColumn() {Me.tableemps.e_idColumn}, New Global.System.Data.DataColumn() {Me.tablerec_info.e_idColumn}, false)
        Me.Relations.Add(Me.relationem2rec)
        Me.relationt2rec = New Global.System.Data.DataRelation("t2rec", New Global.System.Data.DataColumn() {Me.tabletags.t_idColumn}, New Global.System.Data.DataColumn() {Me.tablerec_info.t_idColumn}, false)
        Me.Relations.Add(Me.relationt2rec)
        Me.relatione2res = New Global.System.Data.DataRelation("e2res", New Global.System.Data.DataColumn() {Me.tableemps.e_idColumn}, New Global.System.Data.DataColumn() {Me.tablerlx_res.e_idColumn}, false)
        Me.Relations.Add(Me.relatione2res)
        Me.relationt2res = New Global.System.Data.DataRelation("t2res", New Global.System.Data.DataColumn() {Me.tabletags.t_idColumn}, New Global.System.Data.DataColumn() {Me.tablerlx_res.t_idColumn}, false)
        Me.Relations.Add(Me.relationt2res)
        Me.relatione2rkx = New Global.System.Data.DataRelation("e2rkx", New Global.System.Data.DataColumn() {Me.tableemps1.e_idColumn}, New Global.System.Data.DataColumn() {Me.tablerlx.e_idColumn}, false)
        Me.Relations.Add(Me.relatione2rkx)
        Me.Relations.Add("e2calc", Me.tableemps1.e_idColumn, Me.tablerlx_calc.e_idColumn, false)
        Me.Relations.Add("t2calc", Me.tabletags1.t_idColumn, Me.tablerlx_calc.t_idColumn, false)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRecords() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeemps1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetags1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeemps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetags() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerec_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx_calc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx_res() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlx_retard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetags_unk() As Boolean
        Return false
    End Function
    
End Class
