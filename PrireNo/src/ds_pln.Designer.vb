'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_pln"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds_pln
    Inherits Global.System.Data.DataSet
    
    Private tabledts As dtsDataTable
    
    Private tableemps As empsDataTable
    
    Private tableplsF As plsFDataTable
    
    Private tablepl_view As pl_viewDataTable
    
    Private tablepls1 As pls1DataTable
    
    Private tablepls As plsDataTable
    
    Private tablerlx As rlxDataTable
    
    Private tabletags1 As tags1DataTable
    
    Private tabledt_days As dt_daysDataTable
    
    Private tabledt_pldates As dt_pldatesDataTable
    
    Private tableep_view As ep_viewDataTable
    
    Private tableplx As plxDataTable
    
    Private tableplx_dates As plx_datesDataTable
    
    Private tableplx_emps As plx_empsDataTable
    
    Private tablepls_det As pls_detDataTable
    
    Private tabledt As dtDataTable
    
    Private tabletags As tagsDataTable
    
    Private tablei_lens As i_lensDataTable
    
    Private tablei_info As i_infoDataTable
    
    Private tablepl_pr As pl_prDataTable
    
    Private tablecalc_res As calc_resDataTable
    
    Private relatione2plx As Global.System.Data.DataRelation
    
    Private relationd2pls As Global.System.Data.DataRelation
    
    Private relationt2pls As Global.System.Data.DataRelation
    
    Private relatione2pls_det As Global.System.Data.DataRelation
    
    Private relationii2lens As Global.System.Data.DataRelation
    
    Private relationp2ii As Global.System.Data.DataRelation
    
    Private relatione2pls As Global.System.Data.DataRelation
    
    Private relationdtype2pls As Global.System.Data.DataRelation
    
    Private relatione2calc As Global.System.Data.DataRelation
    
    Private relatione2rlx As Global.System.Data.DataRelation
    
    Private relationt2rlx As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("dts")) Is Nothing) Then
                MyBase.Tables.Add(New dtsDataTable(ds.Tables("dts")))
            End If
            If (Not (ds.Tables("emps")) Is Nothing) Then
                MyBase.Tables.Add(New empsDataTable(ds.Tables("emps")))
            End If
            If (Not (ds.Tables("plsF")) Is Nothing) Then
                MyBase.Tables.Add(New plsFDataTable(ds.Tables("plsF")))
            End If
            If (Not (ds.Tables("pl_view")) Is Nothing) Then
                MyBase.Tables.Add(New pl_viewDataTable(ds.Tables("pl_view")))
            End If
            If (Not (ds.Tables("pls1")) Is Nothing) Then
                MyBase.Tables.Add(New pls1DataTable(ds.Tables("pls1")))
            End If
            If (Not (ds.Tables("pls")) Is Nothing) Then
                MyBase.Tables.Add(New plsDataTable(ds.Tables("pls")))
            End If
            If (Not (ds.Tables("rlx")) Is Nothing) Then
                MyBase.Tables.Add(New rlxDataTable(ds.Tables("rlx")))
            End If
            If (Not (ds.Tables("tags1")) Is Nothing) Then
                MyBase.Tables.Add(New tags1DataTable(ds.Tables("tags1")))
            End If
            If (Not (ds.Tables("dt_days")) Is Nothing) Then
                MyBase.Tables.Add(New dt_daysDataTable(ds.Tables("dt_days")))
            End If
            If (Not (ds.Tables("dt_pldates")) Is Nothing) Then
                MyBase.Tables.Add(New dt_pldatesDataTable(ds.Tables("dt_pldates")))
            End If
            If (Not (ds.Tables("ep_view")) Is Nothing) Then
                MyBase.Tables.Add(New ep_viewDataTable(ds.Tables("ep_view")))
            End If
            If (Not (ds.Tables("plx")) Is Nothing) Then
                MyBase.Tables.Add(New plxDataTable(ds.Tables("plx")))
            End If
            If (Not (ds.Tables("plx_dates")) Is Nothing) Then
                MyBase.Tables.Add(New plx_datesDataTable(ds.Tables("plx_dates")))
            End If
            If (Not (ds.Tables("plx_emps")) Is Nothing) Then
                MyBase.Tables.Add(New plx_empsDataTable(ds.Tables("plx_emps")))
            End If
            If (Not (ds.Tables("pls_det")) Is Nothing) Then
                MyBase.Tables.Add(New pls_detDataTable(ds.Tables("pls_det")))
            End If
            If (Not (ds.Tables("dt")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataTable(ds.Tables("dt")))
            End If
            If (Not (ds.Tables("tags")) Is Nothing) Then
                MyBase.Tables.Add(New tagsDataTable(ds.Tables("tags")))
            End If
            If (Not (ds.Tables("i_lens")) Is Nothing) Then
                MyBase.Tables.Add(New i_lensDataTable(ds.Tables("i_lens")))
            End If
            If (Not (ds.Tables("i_info")) Is Nothing) Then
                MyBase.Tables.Add(New i_infoDataTable(ds.Tables("i_info")))
            End If
            If (Not (ds.Tables("pl_pr")) Is Nothing) Then
                MyBase.Tables.Add(New pl_prDataTable(ds.Tables("pl_pr")))
            End If
            If (Not (ds.Tables("calc_res")) Is Nothing) Then
                MyBase.Tables.Add(New calc_resDataTable(ds.Tables("calc_res")))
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
    Public ReadOnly Property dts() As dtsDataTable
        Get
            Return Me.tabledts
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
    Public ReadOnly Property plsF() As plsFDataTable
        Get
            Return Me.tableplsF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pl_view() As pl_viewDataTable
        Get
            Return Me.tablepl_view
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pls1() As pls1DataTable
        Get
            Return Me.tablepls1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pls() As plsDataTable
        Get
            Return Me.tablepls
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
    Public ReadOnly Property tags1() As tags1DataTable
        Get
            Return Me.tabletags1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dt_days() As dt_daysDataTable
        Get
            Return Me.tabledt_days
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dt_pldates() As dt_pldatesDataTable
        Get
            Return Me.tabledt_pldates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ep_view() As ep_viewDataTable
        Get
            Return Me.tableep_view
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plx() As plxDataTable
        Get
            Return Me.tableplx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plx_dates() As plx_datesDataTable
        Get
            Return Me.tableplx_dates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plx_emps() As plx_empsDataTable
        Get
            Return Me.tableplx_emps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pls_det() As pls_detDataTable
        Get
            Return Me.tablepls_det
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dt() As dtDataTable
        Get
            Return Me.tabledt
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
    Public ReadOnly Property i_lens() As i_lensDataTable
        Get
            Return Me.tablei_lens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property i_info() As i_infoDataTable
        Get
            Return Me.tablei_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pl_pr() As pl_prDataTable
        Get
            Return Me.tablepl_pr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property calc_res() As calc_resDataTable
        Get
            Return Me.tablecalc_res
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
        Dim cln As ds_pln = CType(MyBase.Clone,ds_pln)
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
            If (Not (ds.Tables("dts")) Is Nothing) Then
                MyBase.Tables.Add(New dtsDataTable(ds.Tables("dts")))
            End If
            If (Not (ds.Tables("emps")) Is Nothing) Then
                MyBase.Tables.Add(New empsDataTable(ds.Tables("emps")))
            End If
            If (Not (ds.Tables("plsF")) Is Nothing) Then
                MyBase.Tables.Add(New plsFDataTable(ds.Tables("plsF")))
            End If
            If (Not (ds.Tables("pl_view")) Is Nothing) Then
                MyBase.Tables.Add(New pl_viewDataTable(ds.Tables("pl_view")))
            End If
            If (Not (ds.Tables("pls1")) Is Nothing) Then
                MyBase.Tables.Add(New pls1DataTable(ds.Tables("pls1")))
            End If
            If (Not (ds.Tables("pls")) Is Nothing) Then
                MyBase.Tables.Add(New plsDataTable(ds.Tables("pls")))
            End If
            If (Not (ds.Tables("rlx")) Is Nothing) Then
                MyBase.Tables.Add(New rlxDataTable(ds.Tables("rlx")))
            End If
            If (Not (ds.Tables("tags1")) Is Nothing) Then
                MyBase.Tables.Add(New tags1DataTable(ds.Tables("tags1")))
            End If
            If (Not (ds.Tables("dt_days")) Is Nothing) Then
                MyBase.Tables.Add(New dt_daysDataTable(ds.Tables("dt_days")))
            End If
            If (Not (ds.Tables("dt_pldates")) Is Nothing) Then
                MyBase.Tables.Add(New dt_pldatesDataTable(ds.Tables("dt_pldates")))
            End If
            If (Not (ds.Tables("ep_view")) Is Nothing) Then
                MyBase.Tables.Add(New ep_viewDataTable(ds.Tables("ep_view")))
            End If
            If (Not (ds.Tables("plx")) Is Nothing) Then
                MyBase.Tables.Add(New plxDataTable(ds.Tables("plx")))
            End If
            If (Not (ds.Tables("plx_dates")) Is Nothing) Then
                MyBase.Tables.Add(New plx_datesDataTable(ds.Tables("plx_dates")))
            End If
            If (Not (ds.Tables("plx_emps")) Is Nothing) Then
                MyBase.Tables.Add(New plx_empsDataTable(ds.Tables("plx_emps")))
            End If
            If (Not (ds.Tables("pls_det")) Is Nothing) Then
                MyBase.Tables.Add(New pls_detDataTable(ds.Tables("pls_det")))
            End If
            If (Not (ds.Tables("dt")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataTable(ds.Tables("dt")))
            End If
            If (Not (ds.Tables("tags")) Is Nothing) Then
                MyBase.Tables.Add(New tagsDataTable(ds.Tables("tags")))
            End If
            If (Not (ds.Tables("i_lens")) Is Nothing) Then
                MyBase.Tables.Add(New i_lensDataTable(ds.Tables("i_lens")))
            End If
            If (Not (ds.Tables("i_info")) Is Nothing) Then
                MyBase.Tables.Add(New i_infoDataTable(ds.Tables("i_info")))
            End If
            If (Not (ds.Tables("pl_pr")) Is Nothing) Then
                MyBase.Tables.Add(New pl_prDataTable(ds.Tables("pl_pr")))
            End If
            If (Not (ds.Tables("calc_res")) Is Nothing) Then
                MyBase.Tables.Add(New calc_resDataTable(ds.Tables("calc_res")))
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
    
End Class
