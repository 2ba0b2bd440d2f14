Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_evnts"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds_evnts
    Inherits Global.System.Data.DataSet
    
    Private tableemps As empsDataTable
    
    Private tableevts As evtsDataTable
    
    Private tablet_evts As t_evtsDataTable
    
    Private tablerec_evnts As rec_evntsDataTable
    
    Private tabletags As tagsDataTable
    
    Private tableevts_info As evts_infoDataTable
    
    Private relationt2evts As Global.System.Data.DataRelation
    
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
    End Sub
    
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
    Public ReadOnly Property evts() As evtsDataTable
        Get
            Return Me.tableevts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_evts() As t_evtsDataTable
        Get
            Return Me.tablet_evts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rec_evnts() As rec_evntsDataTable
        Get
            Return Me.tablerec_evnts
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
    Public ReadOnly Property evts_info() As evts_infoDataTable
        Get
            Return Me.tableevts_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_evnts = CType(MyBase.Clone,ds_evnts)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableemps = CType(MyBase.Tables("emps"),empsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemps) Is Nothing) Then
                Me.tableemps.InitVars
            End If
        End If
        Me.tableevts = CType(MyBase.Tables("evts"),evtsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableevts) Is Nothing) Then
                Me.tableevts.InitVars
            End If
        End If
        Me.tablet_evts = CType(MyBase.Tables("t_evts"),t_evtsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_evts) Is Nothing) Then
                Me.tablet_evts.InitVars
            End If
        End If
        Me.tablerec_evnts = CType(MyBase.Tables("rec_evnts"),rec_evntsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerec_evnts) Is Nothing) Then
                Me.tablerec_evnts.InitVars
            End If
        End If
        Me.tabletags = CType(MyBase.Tables("tags"),tagsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletags) Is Nothing) Then
                Me.tabletags.InitVars
            End If
        End If
        Me.tableevts_info = CType(MyBase.Tables("evts_info"),evts_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableevts_info) Is Nothing) Then
                Me.tableevts_info.InitVars
            End If
        End If
        Me.relationt2evts = Me.Relations("t2evts")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_evnts"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_evnts.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableemps = New empsDataTable()
        MyBase.Tables.Add(Me.tableemps)
        Me.tableevts = New evtsDataTable()
        MyBase.Tables.Add(Me.tableevts)
        Me.tablet_evts = New t_evtsDataTable()
        MyBase.Tables.Add(Me.tablet_evts)
        Me.tablerec_evnts = New rec_evntsDataTable()
        MyBase.Tables.Add(Me.tablerec_evnts)
        Me.tabletags = New tagsDataTable()
        MyBase.Tables.Add(Me.tabletags)
        Me.tableevts_info = New evts_infoDataTable()
        MyBase.Tables.Add(Me.tableevts_info)
        Me.relationt2evts = New Global.System.Data.DataRelation("t2evts", New Global.System.Data.DataColumn() {Me.tabletags.t_idColumn}, New Global.System.Data.DataColumn() {Me.tableevts_info.t_idColumn}, false)
        Me.Relations.Add(Me.relationt2evts)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class empsDataTable
    
        Private columne_id As Global.System.Data.DataColumn
    
        Private columnd_id As Global.System.Data.DataColumn
    
        Private columne_mat As Global.System.Data.DataColumn
    
        Private columne_lname As Global.System.Data.DataColumn
    
        Private columne_fname As Global.System.Data.DataColumn
    
        Private columne_activ As Global.System.Data.DataColumn
    
        Private columne_tag As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "emps"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property d_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_matColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_mat
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_lnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_lname
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_fname
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_activColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_activ
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_tagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_tag
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As empsRow
            Get
                Return CType(Me.Rows(index),empsRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddempsRow(ByVal row As empsRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddempsRow(ByVal d_id As Integer, ByVal e_mat As Integer, ByVal e_lname As String, ByVal e_fname As String, ByVal e_activ As Integer, ByVal e_tag As String) As empsRow
            Dim rowempsRow As empsRow = CType(Me.NewRow,empsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, d_id, e_mat, e_lname, e_fname, e_activ, e_tag}
            rowempsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowempsRow)
            Return rowempsRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As empsDataTable = CType(MyBase.Clone,empsDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New empsDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columne_id = MyBase.Columns("e_id")
            Me.columnd_id = MyBase.Columns("d_id")
            Me.columne_mat = MyBase.Columns("e_mat")
            Me.columne_lname = MyBase.Columns("e_lname")
            Me.columne_fname = MyBase.Columns("e_fname")
            Me.columne_activ = MyBase.Columns("e_activ")
            Me.columne_tag = MyBase.Columns("e_tag")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columne_id = New Global.System.Data.DataColumn("e_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_id)
            Me.columnd_id = New Global.System.Data.DataColumn("d_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_id)
            Me.columne_mat = New Global.System.Data.DataColumn("e_mat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_mat)
            Me.columne_lname = New Global.System.Data.DataColumn("e_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_lname)
            Me.columne_fname = New Global.System.Data.DataColumn("e_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_fname)
            Me.columne_activ = New Global.System.Data.DataColumn("e_activ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_activ)
            Me.columne_tag = New Global.System.Data.DataColumn("e_tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_tag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columne_id}, true))
            Me.columne_id.AutoIncrement = true
            Me.columne_id.AutoIncrementSeed = -1
            Me.columne_id.AutoIncrementStep = -1
            Me.columne_id.AllowDBNull = false
            Me.columne_id.Unique = true
            Me.columne_lname.MaxLength = 255
            Me.columne_fname.MaxLength = 255
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewempsRow() As empsRow
            Return CType(Me.NewRow,empsRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New empsRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(empsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class empsRow
        Inherits Global.System.Data.DataRow
    
        Private tableemps As empsDataTable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableemps = CType(Me.Table,empsDataTable)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_id() As Integer
            Get
                Return CType(Me(Me.tableemps.e_idColumn),Integer)
            End Get
            Set
                Me(Me.tableemps.e_idColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableemps.d_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'd_id' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.d_idColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_mat() As Integer
            Get
                Try
                    Return CType(Me(Me.tableemps.e_matColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_mat' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.e_matColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_lname() As String
            Get
                Try
                    Return CType(Me(Me.tableemps.e_lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_lname' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.e_lnameColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_fname() As String
            Get
                Try
                    Return CType(Me(Me.tableemps.e_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_fname' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.e_fnameColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_activ() As Integer
            Get
                Try
                    Return CType(Me(Me.tableemps.e_activColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_activ' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.e_activColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_tag() As String
            Get
                Try
                    Return CType(Me(Me.tableemps.e_tagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_tag' dans la table 'emps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemps.e_tagColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class evtsDataTable
        Inherits Global.System.Data.TypedTableBase(Of evtsRow)
    
        Private columnev_id As Global.System.Data.DataColumn
    
        Private columnev_name As Global.System.Data.DataColumn
    
        Private columnev_desc As Global.System.Data.DataColumn
    
        Private columnev_comb As Global.System.Data.DataColumn
    
        Private columnev_comb_num As Global.System.Data.DataColumn
    
        Private columnev_type As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "evts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_name
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_combColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_comb
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_comb_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_comb_num
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_type
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As evtsRow
            Get
                Return CType(Me.Rows(index),evtsRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddevtsRow(ByVal row As evtsRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddevtsRow(ByVal ev_name As String, ByVal ev_desc As String, ByVal ev_comb As String, ByVal ev_comb_num As String, ByVal ev_type As String) As evtsRow
            Dim rowevtsRow As evtsRow = CType(Me.NewRow,evtsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ev_name, ev_desc, ev_comb, ev_comb_num, ev_type}
            rowevtsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowevtsRow)
            Return rowevtsRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As evtsDataTable = CType(MyBase.Clone,evtsDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New evtsDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnev_id = MyBase.Columns("ev_id")
            Me.columnev_name = MyBase.Columns("ev_name")
            Me.columnev_desc = MyBase.Columns("ev_desc")
            Me.columnev_comb = MyBase.Columns("ev_comb")
            Me.columnev_comb_num = MyBase.Columns("ev_comb_num")
            Me.columnev_type = MyBase.Columns("ev_type")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnev_id = New Global.System.Data.DataColumn("ev_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_id)
            Me.columnev_name = New Global.System.Data.DataColumn("ev_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_name)
            Me.columnev_desc = New Global.System.Data.DataColumn("ev_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_desc)
            Me.columnev_comb = New Global.System.Data.DataColumn("ev_comb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_comb)
            Me.columnev_comb_num = New Global.System.Data.DataColumn("ev_comb_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_comb_num)
            Me.columnev_type = New Global.System.Data.DataColumn("ev_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnev_id}, true))
            Me.columnev_id.AutoIncrement = true
            Me.columnev_id.AutoIncrementSeed = -1
            Me.columnev_id.AutoIncrementStep = -1
            Me.columnev_id.AllowDBNull = false
            Me.columnev_id.Unique = true
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewevtsRow() As evtsRow
            Return CType(Me.NewRow,evtsRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New evtsRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(evtsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class t_evtsDataTable
        Inherits Global.System.Data.TypedTableBase(Of t_evtsRow)
    
        Private columnt_evts_id As Global.System.Data.DataColumn
    
        Private columnt_evts_lib As Global.System.Data.DataColumn
    
        Private columnt_type As Global.System.Data.DataColumn
    
        Private columnt_evts_num As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_evts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_evts_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_evts_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_evts_libColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_evts_lib
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_type
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_evts_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_evts_num
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_evtsRow
            Get
                Return CType(Me.Rows(index),t_evtsRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addt_evtsRow(ByVal row As t_evtsRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addt_evtsRow(ByVal t_evts_lib As String, ByVal t_type As String, ByVal t_evts_num As String) As t_evtsRow
            Dim rowt_evtsRow As t_evtsRow = CType(Me.NewRow,t_evtsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, t_evts_lib, t_type, t_evts_num}
            rowt_evtsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowt_evtsRow)
            Return rowt_evtsRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As t_evtsDataTable = CType(MyBase.Clone,t_evtsDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_evtsDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnt_evts_id = MyBase.Columns("t_evts_id")
            Me.columnt_evts_lib = MyBase.Columns("t_evts_lib")
            Me.columnt_type = MyBase.Columns("t_type")
            Me.columnt_evts_num = MyBase.Columns("t_evts_num")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnt_evts_id = New Global.System.Data.DataColumn("t_evts_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_evts_id)
            Me.columnt_evts_lib = New Global.System.Data.DataColumn("t_evts_lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_evts_lib)
            Me.columnt_type = New Global.System.Data.DataColumn("t_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_type)
            Me.columnt_evts_num = New Global.System.Data.DataColumn("t_evts_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_evts_num)
            Me.columnt_evts_num.DefaultValue = CType("", String)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnt_evts_id}, true))
            Me.columnt_evts_id.AutoIncrement = true
            Me.columnt_evts_id.AutoIncrementSeed = -1
            Me.columnt_evts_id.AutoIncrementStep = -1
            Me.columnt_evts_id.AllowDBNull = false
            Me.columnt_evts_id.Unique = true
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_evtsRow() As t_evtsRow
            Return CType(Me.NewRow,t_evtsRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_evtsRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_evtsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class rec_evntsDataTable
        Inherits Global.System.Data.TypedTableBase(Of rec_evntsRow)
    
        Private columnre_id As Global.System.Data.DataColumn
    
        Private columne_id As Global.System.Data.DataColumn
    
        Private columnev_name As Global.System.Data.DataColumn
    
        Private columnev_desc As Global.System.Data.DataColumn
    
        Private columnev_type As Global.System.Data.DataColumn
    
        Private columnev_dte As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rec_evnts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_name
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_type
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_dteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_dte
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rec_evntsRow
            Get
                Return CType(Me.Rows(index),rec_evntsRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrec_evntsRow(ByVal row As rec_evntsRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrec_evntsRow(ByVal e_id As Integer, ByVal ev_name As String, ByVal ev_desc As String, ByVal ev_type As String, ByVal ev_dte As Date) As rec_evntsRow
            Dim rowrec_evntsRow As rec_evntsRow = CType(Me.NewRow,rec_evntsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, e_id, ev_name, ev_desc, ev_type, ev_dte}
            rowrec_evntsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrec_evntsRow)
            Return rowrec_evntsRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rec_evntsDataTable = CType(MyBase.Clone,rec_evntsDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rec_evntsDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnre_id = MyBase.Columns("re_id")
            Me.columne_id = MyBase.Columns("e_id")
            Me.columnev_name = MyBase.Columns("ev_name")
            Me.columnev_desc = MyBase.Columns("ev_desc")
            Me.columnev_type = MyBase.Columns("ev_type")
            Me.columnev_dte = MyBase.Columns("ev_dte")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnre_id = New Global.System.Data.DataColumn("re_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_id)
            Me.columne_id = New Global.System.Data.DataColumn("e_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_id)
            Me.columnev_name = New Global.System.Data.DataColumn("ev_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_name)
            Me.columnev_desc = New Global.System.Data.DataColumn("ev_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_desc)
            Me.columnev_type = New Global.System.Data.DataColumn("ev_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_type)
            Me.columnev_dte = New Global.System.Data.DataColumn("ev_dte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_dte)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnre_id}, true))
            Me.columnre_id.AutoIncrement = true
            Me.columnre_id.AutoIncrementSeed = -1
            Me.columnre_id.AutoIncrementStep = -1
            Me.columnre_id.AllowDBNull = false
            Me.columnre_id.Unique = true
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrec_evntsRow() As rec_evntsRow
            Return CType(Me.NewRow,rec_evntsRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rec_evntsRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rec_evntsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tagsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tagsRow)
    
        Private columnt_id As Global.System.Data.DataColumn
    
        Private columnt_lib As Global.System.Data.DataColumn
    
        Private columnt_num As Global.System.Data.DataColumn
    
        Private columnt_desc As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tags"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_libColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_lib
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_num
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tagsRow
            Get
                Return CType(Me.Rows(index),tagsRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtagsRow(ByVal row As tagsRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtagsRow(ByVal t_lib As String, ByVal t_num As String, ByVal t_desc As String) As tagsRow
            Dim rowtagsRow As tagsRow = CType(Me.NewRow,tagsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, t_lib, t_num, t_desc}
            rowtagsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtagsRow)
            Return rowtagsRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tagsDataTable = CType(MyBase.Clone,tagsDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tagsDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnt_id = MyBase.Columns("t_id")
            Me.columnt_lib = MyBase.Columns("t_lib")
            Me.columnt_num = MyBase.Columns("t_num")
            Me.columnt_desc = MyBase.Columns("t_desc")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnt_id = New Global.System.Data.DataColumn("t_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_id)
            Me.columnt_lib = New Global.System.Data.DataColumn("t_lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_lib)
            Me.columnt_num = New Global.System.Data.DataColumn("t_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_num)
            Me.columnt_desc = New Global.System.Data.DataColumn("t_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_desc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnt_id}, true))
            Me.columnt_id.AutoIncrement = true
            Me.columnt_id.AutoIncrementSeed = -1
            Me.columnt_id.AutoIncrementStep = -1
            Me.columnt_id.AllowDBNull = false
            Me.columnt_id.Unique = true
            Me.columnt_lib.MaxLength = 255
            Me.columnt_desc.MaxLength = 255
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtagsRow() As tagsRow
            Return CType(Me.NewRow,tagsRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tagsRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tagsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class evts_infoDataTable
        Inherits Global.System.Data.TypedTableBase(Of evts_infoRow)
    
        Private columne_id As Global.System.Data.DataColumn
    
        Private columnev_dte As Global.System.Data.DataColumn
    
        Private columnev_name As Global.System.Data.DataColumn
    
        Private columnev_desc As Global.System.Data.DataColumn
    
        Private columnt_2_id As Global.System.Data.DataColumn
    
        Private columnt_id As Global.System.Data.DataColumn
    
        Private columnev_before As Global.System.Data.DataColumn
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "evts_info"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_dteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_dte
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_name
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_2_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_2_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_id
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ev_beforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnev_before
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As evts_infoRow
            Get
                Return CType(Me.Rows(index),evts_infoRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addevts_infoRow(ByVal row As evts_infoRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addevts_infoRow(ByVal e_id As Integer, ByVal ev_dte As Date, ByVal ev_name As String, ByVal ev_desc As String, ByVal t_2_id As Integer, ByVal parenttagsRowByt2evts As tagsRow, ByVal ev_before As String) As evts_infoRow
            Dim rowevts_infoRow As evts_infoRow = CType(Me.NewRow,evts_infoRow)
            Dim columnValuesArray() As Object = New Object() {e_id, ev_dte, ev_name, ev_desc, t_2_id, Nothing, ev_before}
            If (Not (parenttagsRowByt2evts) Is Nothing) Then
                columnValuesArray(5) = parenttagsRowByt2evts(0)
            End If
            rowevts_infoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowevts_infoRow)
            Return rowevts_infoRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As evts_infoDataTable = CType(MyBase.Clone,evts_infoDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New evts_infoDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columne_id = MyBase.Columns("e_id")
            Me.columnev_dte = MyBase.Columns("ev_dte")
            Me.columnev_name = MyBase.Columns("ev_name")
            Me.columnev_desc = MyBase.Columns("ev_desc")
            Me.columnt_2_id = MyBase.Columns("t_2_id")
            Me.columnt_id = MyBase.Columns("t_id")
            Me.columnev_before = MyBase.Columns("ev_before")
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columne_id = New Global.System.Data.DataColumn("e_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_id)
            Me.columnev_dte = New Global.System.Data.DataColumn("ev_dte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_dte)
            Me.columnev_name = New Global.System.Data.DataColumn("ev_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_name)
            Me.columnev_desc = New Global.System.Data.DataColumn("ev_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_desc)
            Me.columnt_2_id = New Global.System.Data.DataColumn("t_2_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_2_id)
            Me.columnt_id = New Global.System.Data.DataColumn("t_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_id)
            Me.columnev_before = New Global.System.Data.DataColumn("ev_before", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnev_before)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newevts_infoRow() As evts_infoRow
            Return CType(Me.NewRow,evts_infoRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New evts_infoRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(evts_infoRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class evts_infoRow
        Inherits Global.System.Data.DataRow
    
        Private tableevts_info As evts_infoDataTable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableevts_info = CType(Me.Table,evts_infoDataTable)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableevts_info.e_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'e_id' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.e_idColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ev_dte() As Date
            Get
                Try
                    Return CType(Me(Me.tableevts_info.ev_dteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ev_dte' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.ev_dteColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ev_name() As String
            Get
                Try
                    Return CType(Me(Me.tableevts_info.ev_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ev_name' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.ev_nameColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ev_desc() As String
            Get
                Try
                    Return CType(Me(Me.tableevts_info.ev_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ev_desc' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.ev_descColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_2_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableevts_info.t_2_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 't_2_id' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.t_2_idColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableevts_info.t_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 't_id' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.t_idColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ev_before() As String
            Get
                Try
                    Return CType(Me(Me.tableevts_info.ev_beforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ev_before' dans la table 'evts_info' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableevts_info.ev_beforeColumn) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tagsRow() As tagsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("t2evts")),tagsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("t2evts"))
            End Set
        End Property
    End Class
End Class
