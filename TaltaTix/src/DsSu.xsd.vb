' Defines two typed tables inside the ds_su DataSet. In syrevan_intrf, the integer can_view and
' can_edit columns are computed from a parent row through expressions. In syrevan_access, those
' two flags are stored as plain Booleans beside its own sa_id key. Each table builds its columns
' in InitClass and binds its private column fields by name in InitVars, which must run again
' whenever the columns are recreated, as after cloning or deserialization. Rows are created
' through NewRow, which calls the NewRowFromBuilder override, so every cast to the typed row class
' holds, and keys count down from -1 as the primary key that the Find methods search.
Option Strict Off
Option Explicit On

Partial Public Class ds_su
    Inherits Global.System.Data.DataSet
    
    Partial Public Class syrevan_intrfDataTable
        Inherits Global.System.Data.TypedTableBase(Of syrevan_intrfRow)
        
        ''' <summary>
        ''' Fills a new row from positional values and adds it at once, so the table's constraints
        ''' are checked on this call and an invalid row raises here rather than later. The array
        ''' order must match the column order set in InitClass: si_id, si_lib, si_desc, can_view,
        ''' can_edit, ce, cv.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsft_intrfRow(ByVal si_lib As String, ByVal si_desc As String, ByVal can_view As Integer, ByVal can_edit As Integer, ByVal ce As Integer, ByVal cv As Integer) As syrevan_intrfRow
            ' NewRow returns a typed row because NewRowFromBuilder creates syrevan_intrfRow instances.
            Dim rowsft_intrfRow As syrevan_intrfRow = CType(Me.NewRow,syrevan_intrfRow)
            ' Nothing in the first slot leaves si_id to the auto-increment sequence, so on an
            ' empty table the added row gets si_id -1 and the next one -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, si_lib, si_desc, can_view, can_edit, ce, cv}
            ' Assigning ItemArray sets every column in one step; a value that can't convert to its
            ' column's type, or a string over 255 characters for si_lib or si_desc, throws before
            ' the row is added.
            rowsft_intrfRow.ItemArray = columnValuesArray
            ' Adding raises the RowChanging and RowChanged overrides below, so the typed events
            ' see this row with the Add action.
            Me.Rows.Add(rowsft_intrfRow)
            Return rowsft_intrfRow
        End Function
        
        ''' <summary>
        ''' Works like the six-argument overload but passes Nothing for can_view and can_edit, so
        ''' those two columns keep what their default or expression gives them; only the two strings
        ''' and the integers ce and cv come from the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsft_intrfRow(ByVal si_lib As String, ByVal si_desc As String, ByVal ce As Integer, ByVal cv As Integer) As syrevan_intrfRow
            Dim rowsft_intrfRow As syrevan_intrfRow = CType(Me.NewRow,syrevan_intrfRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, si_lib, si_desc, Nothing, Nothing, ce, cv}
            rowsft_intrfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsft_intrfRow)
            Return rowsft_intrfRow
        End Function
        
        ''' <summary>
        ''' Searches the primary key that Constraint1 in InitClass makes of si_id and returns
        ''' Nothing when no row has that key, for example FindBysi_id(5) on a table whose keys are
        ''' only -1 and -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBysi_id(ByVal si_id As Integer) As syrevan_intrfRow
            Return CType(Me.Rows.Find(New Object() {si_id}),syrevan_intrfRow)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a table made by CreateInstance; InitVars then binds
        ''' the column fields by name to the columns the clone ends up with, so the accessors on the
        ''' copy return its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As syrevan_intrfDataTable = CType(MyBase.Clone,syrevan_intrfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class here is what lets Clone and other base copy operations produce
        ''' a syrevan_intrfDataTable that the cast in Clone accepts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New syrevan_intrfDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name, so a renamed or absent column leaves its field Nothing instead
        ''' of failing here; any accessor reading that field then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsi_id = MyBase.Columns("si_id")
            Me.columnsi_lib = MyBase.Columns("si_lib")
            Me.columnsi_desc = MyBase.Columns("si_desc")
            Me.columncan_view = MyBase.Columns("can_view")
            Me.columncan_edit = MyBase.Columns("can_edit")
            Me.columnce = MyBase.Columns("ce")
            Me.columncv = MyBase.Columns("cv")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added fixes the positions used by both Addsft_intrfRow
        ''' value arrays, so adding or moving a column means updating those arrays too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsi_id = New Global.System.Data.DataColumn("si_id", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_id)
            Me.columnsi_lib = New Global.System.Data.DataColumn("si_lib", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_lib)
            Me.columnsi_desc = New Global.System.Data.DataColumn("si_desc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_desc)
            Me.columncan_view = New Global.System.Data.DataColumn("can_view", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncan_view)
            Me.columncan_edit = New Global.System.Data.DataColumn("can_edit", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncan_edit)
            Me.columnce = New Global.System.Data.DataColumn("ce", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnce)
            Me.columncv = New Global.System.Data.DataColumn("cv", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncv)
            ' Passing True makes si_id the primary key, which Rows.Find in FindBysi_id needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsi_id}, true))
            Me.columnsi_id.AutoIncrement = true
            ' With seed -1 and step -1, rows take si_id -1, -2, -3 and so on in the order they are
            ' created.
            Me.columnsi_id.AutoIncrementSeed = -1
            Me.columnsi_id.AutoIncrementStep = -1
            Me.columnsi_id.AllowDBNull = false
            Me.columnsi_id.Unique = true
            ' Strings longer than 255 characters are rejected with an exception when assigned, for
            ' si_lib here and si_desc on the next line.
            Me.columnsi_lib.MaxLength = 255
            Me.columnsi_desc.MaxLength = 255
            ' can_view and can_edit are marked read-only to callers; InitExpressions is where
            ' their values come from.
            Me.columncan_view.ReadOnly = true
            Me.columncan_view.DefaultValue = CType(0,Integer)
            Me.columncan_edit.ReadOnly = true
            ' ce and cv start at 0 on a row from NewRow, and stay 0 when a caller passes Nothing
            ' for them.
            Me.columnce.DefaultValue = CType(0,Integer)
            Me.columncv.DefaultValue = CType(0,Integer)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already holds its defaults and the next si_id from the
        ''' sequence; it is not in Rows, and FindBysi_id can't see it, until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsft_intrfRow() As syrevan_intrfRow
            Return CType(Me.NewRow,syrevan_intrfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is what makes NewRow and the Rows collection hold syrevan_intrfRow rather than
            ' plain DataRow.
            Return New syrevan_intrfRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(syrevan_intrfRow)
        End Function
        
        ''' <summary>
        ''' Both expressions read the parent row through the relation named u2intrf and turn its
        ''' can_view or can_edit into 1 when true and 0 otherwise; a parent with can_view True and
        ''' can_edit False gives a child row can_view 1 and can_edit 0. That relation must be
        ''' present in the DataSet when these expressions are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.can_viewColumn.Expression = "IIF(PARENT(u2intrf).can_view,1,0)"
            Me.can_editColumn.Expression = "IIF(PARENT(u2intrf).can_edit,1,0)"
        End Sub
        
        ''' <summary>
        ''' Runs the base handler first so plain DataTable listeners fire, then raises the typed
        ''' event with the same row and action; the cast relies on rows being created through
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent syrevan_intrfRowChanged(Me, New syrevan_intrfRowChangeEvent(CType(e.Row,syrevan_intrfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed; if a handler of the base RowChanging event throws,
        ''' the change is aborted and the typed event below is not raised either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent syrevan_intrfRowChanging(Me, New syrevan_intrfRowChangeEvent(CType(e.Row,syrevan_intrfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted; reading its Current values then throws, so
        ''' handlers must use the Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent syrevan_intrfRowDeleted(Me, New syrevan_intrfRowChangeEvent(CType(e.Row,syrevan_intrfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent syrevan_intrfRowDeleting(Me, New syrevan_intrfRowChangeEvent(CType(e.Row,syrevan_intrfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so
        ''' no deletion is left behind for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesft_intrfRow(ByVal row As syrevan_intrfRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML Schema type used when this table is serialized on its own: a sequence
        ''' allowing any number of XML Schema elements followed by one diffgram element, plus fixed
        ''' attributes giving the dataset namespace and this table's type name. As a side effect it
        ''' adds the dataset's schema to xs unless an identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway ds_su instance supplies the namespace and serializable schema without
            ' touching any caller's data.
            Dim ds As ds_su = New ds_su()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum, so the XML Schema part may repeat
            ' without limit, while MinOccurs 0 lets it be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 together with the default MaxOccurs of 1 requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "syrevan_intrfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set can hold several schemas with the same target namespace, so matching
            ' the namespace alone isn't enough; each candidate is written out and compared with
            ' the dataset schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema written once; s2 is cut back with SetLength(0)
                    ' before each candidate is written, so its length reflects only that
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths mean different schemas, so the byte loop is skipped; a
                        ' 4,000-byte candidate is never compared with a 4,100-byte dataset schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step; the loop stops at the
                            ' first pair of differing bytes or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Having read s1 to its end counts as a match, so the type is returned
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' These closes run on every exit, including the early Return from inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, whether or not the namespace was already
            ' present.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class syrevan_accessDataTable
        Inherits Global.System.Data.TypedTableBase(Of syrevan_accessRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass and again by InitVars, and the accessor properties
        ''' below return it, so the field must match the column actually in the table.
        ''' </summary>
        Private columnsa_id As Global.System.Data.DataColumn
        
        Private columnsi_id As Global.System.Data.DataColumn
        
        Private columnsi_lib As Global.System.Data.DataColumn
        
        Private columncan_view As Global.System.Data.DataColumn
        
        Private columncan_edit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the column and constraint setup is applied as
        ''' one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "syrevan_access"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies a source table's settings but none of its columns or rows. CaseSensitive, Locale
        ''' and Namespace are copied only when the source overrides its DataSet's value, so
        ''' otherwise this table keeps following the DataSet it joins. The source must belong to a
        ''' DataSet; with table.DataSet Nothing these comparisons throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, such as en-US against en-US, not by object
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base restores columns and data, and InitVars then binds the
        ''' column fields to them, since nothing else sets those fields on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each accessor returns the field bound in InitClass or InitVars, or Nothing if InitVars
        ''' found no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sa_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsa_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property si_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsi_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property si_libColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsi_lib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property can_viewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncan_view
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property can_editColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncan_edit
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps this out of designer property lists; it counts only rows in Rows,
        ''' so a detached row from Newsft_accessRow is not included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is a position in Rows, not an sa_id; with three rows, Item(2) is the last one
        ''' and Item(3) throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As syrevan_accessRow
            Get
                Return CType(Me.Rows(index),syrevan_accessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised from the OnRow overrides below, each after the matching base
        ''' DataTable event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event syrevan_accessRowChanging As syrevan_accessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event syrevan_accessRowChanged As syrevan_accessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event syrevan_accessRowDeleting As syrevan_accessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event syrevan_accessRowDeleted As syrevan_accessRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by Newsft_accessRow; a row already in a table, or one whose sa_id
        ''' repeats an existing key, throws instead of being added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsft_accessRow(ByVal row As syrevan_accessRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values follow the InitClass order sa_id, si_id, si_lib, can_view, can_edit. In this
        ''' table si_id is a plain column with default 0 and no constraint, so several rows may
        ''' share it, and the first slot is Nothing so sa_id takes the next auto-increment value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsft_accessRow(ByVal si_id As Integer, ByVal si_lib As String, ByVal can_view As Boolean, ByVal can_edit As Boolean) As syrevan_accessRow
            Dim rowsft_accessRow As syrevan_accessRow = CType(Me.NewRow,syrevan_accessRow)
            ' On an empty table, Addsft_accessRow(7, "x", True, False) yields a row with sa_id -1,
            ' si_id 7, can_view True and can_edit False.
            Dim columnValuesArray() As Object = New Object() {Nothing, si_id, si_lib, can_view, can_edit}
            rowsft_accessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsft_accessRow)
            Return rowsft_accessRow
        End Function
        
        ''' <summary>
        ''' Searches by sa_id, the primary key set by Constraint1 in InitClass, and returns Nothing
        ''' when no row has it; si_id can't be looked up this way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBysa_id(ByVal sa_id As Integer) As syrevan_accessRow
            Return CType(Me.Rows.Find(New Object() {sa_id}),syrevan_accessRow)
        End Function
        
        ''' <summary>
        ''' InitVars must follow MyBase.Clone so the copy's column properties return the columns the
        ''' clone actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As syrevan_accessDataTable = CType(MyBase.Clone,syrevan_accessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base copy operations call this to make the right class; it runs the public constructor,
        ''' so the new table starts with the full column set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New syrevan_accessDataTable()
        End Function
        
        ''' <summary>
        ''' Called after deserialization and cloning; a column missing by name leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsa_id = MyBase.Columns("sa_id")
            Me.columnsi_id = MyBase.Columns("si_id")
            Me.columnsi_lib = MyBase.Columns("si_lib")
            Me.columncan_view = MyBase.Columns("can_view")
            Me.columncan_edit = MyBase.Columns("can_edit")
        End Sub
        
        ''' <summary>
        ''' Unlike syrevan_intrf, can_view and can_edit here are editable Booleans with no
        ''' expression. A row from Newsft_accessRow on an empty table starts as sa_id -1, si_id 0,
        ''' si_lib DBNull, can_view False and can_edit False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsa_id = New Global.System.Data.DataColumn("sa_id", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsa_id)
            Me.columnsi_id = New Global.System.Data.DataColumn("si_id", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_id)
            Me.columnsi_lib = New Global.System.Data.DataColumn("si_lib", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_lib)
            Me.columncan_view = New Global.System.Data.DataColumn("can_view", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncan_view)
            Me.columncan_edit = New Global.System.Data.DataColumn("can_edit", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncan_edit)
            ' True makes sa_id the primary key, which FindBysa_id and the duplicate-key check on
            ' add rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsa_id}, true))
            Me.columnsa_id.AutoIncrement = true
            ' Rows take sa_id -1, -2, -3 in turn, in the order they are created.
            Me.columnsa_id.AutoIncrementSeed = -1
            Me.columnsa_id.AutoIncrementStep = -1
            Me.columnsa_id.AllowDBNull = false
            Me.columnsa_id.Unique = true
            Me.columnsi_id.DefaultValue = CType(0,Integer)
            Me.columncan_view.DefaultValue = CType(false,Boolean)
            Me.columncan_edit.DefaultValue = CType(false,Boolean)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row already holding its defaults and the next sa_id; it joins the
        ''' table only through Addsft_accessRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsft_accessRow() As syrevan_accessRow
            Return CType(Me.NewRow,syrevan_accessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow relies on this to produce syrevan_accessRow instances, which every CType to
            ' syrevan_accessRow in this class depends on.
            Return New syrevan_accessRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(syrevan_accessRow)
        End Function
        
        ''' <summary>
        ''' Base handler first, then the typed event for the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent syrevan_accessRowChanged(Me, New syrevan_accessRowChangeEvent(CType(e.Row,syrevan_accessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' An exception from a base RowChanging handler aborts the change and skips the typed
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent syrevan_accessRowChanging(Me, New syrevan_accessRowChangeEvent(CType(e.Row,syrevan_accessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, so its Current values can't be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent syrevan_accessRowDeleted(Me, New syrevan_accessRowChangeEvent(CType(e.Row,syrevan_accessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Values are still readable at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent syrevan_accessRowDeleting(Me, New syrevan_accessRowChangeEvent(CType(e.Row,syrevan_accessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows without marking it Deleted, so no deleted state is kept for a
        ''' later update, and FindBysa_id no longer returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesft_accessRow(ByVal row As syrevan_accessRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
