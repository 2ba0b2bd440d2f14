Option Strict Off
Option Explicit On

Partial Public Class ds_pln
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pls_detDataTable
        Inherits Global.System.Data.TypedTableBase(Of pls_detRow)
        
        Private columne_id As Global.System.Data.DataColumn
        
        Private columndt_id As Global.System.Data.DataColumn
        
        Private columnpl_date As Global.System.Data.DataColumn
        
        Private columni_start As Global.System.Data.DataColumn
        
        Private columnp_start As Global.System.Data.DataColumn
        
        Private columnpt_dtime As Global.System.Data.DataColumn
        
        Private columnt_id As Global.System.Data.DataColumn
        
        Private columnpt_tol As Global.System.Data.DataColumn
        
        Private columnpt_option As Global.System.Data.DataColumn
        
        Private columndt_libelle As Global.System.Data.DataColumn
        
        Private columndt_color As Global.System.Data.DataColumn
        
        Private columnt_num As Global.System.Data.DataColumn
        
        Private columnt_lib As Global.System.Data.DataColumn
        
        Private columne_fname As Global.System.Data.DataColumn
        
        Private columni_id As Global.System.Data.DataColumn
        
        Private columne_lname As Global.System.Data.DataColumn
        
        Private columni_break As Global.System.Data.DataColumn
        
        Private columni_end As Global.System.Data.DataColumn
        
        Private columni_dstart As Global.System.Data.DataColumn
        
        Private columni_dend As Global.System.Data.DataColumn
        
        Private columnt_time As Global.System.Data.DataColumn
        
        Private columnt_stime As Global.System.Data.DataColumn
        
        Private columnt_etime As Global.System.Data.DataColumn
        
        Private columnii_id As Global.System.Data.DataColumn
        
        Private columnp_statut As Global.System.Data.DataColumn
        
        Private columni_lib As Global.System.Data.DataColumn
        
        Private columnr_dte As Global.System.Data.DataColumn
        
        Private Shared columnt_time_defaultValue As Date
        
        Private Shared columnt_stime_defaultValue As Date
        
        Private Shared columnt_etime_defaultValue As Date
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_dstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_dstart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_dendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_dend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_stimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_stime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_etimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_etime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ii_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnii_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property p_statutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_statut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_libColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_lib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property r_dteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr_dte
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pls_detRow
            Get
                Return CType(Me.Rows(index),pls_detRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pls_detRowChanging As pls_detRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pls_detRowChanged As pls_detRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pls_detRowDeleting As pls_detRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pls_detRowDeleted As pls_detRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addpls_detRow(ByVal row As pls_detRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addpls_detRow(ByVal parentplx_empsRowBye2pls_det As plx_empsRow, ByVal parentdtRowByd2pls As dtRow, ByVal pl_date As Date, ByVal i_start As Integer, ByVal p_start As String, ByVal pt_dtime As String, ByVal parenttagsRowByt2pls As tagsRow, ByVal pt_tol As Integer, ByVal pt_option As String, ByVal dt_libelle As String, ByVal dt_color As Integer, ByVal t_num As String, ByVal t_lib As String, ByVal e_fname As String, ByVal i_id As Integer, ByVal e_lname As String, ByVal i_break As Integer, ByVal i_end As Integer, ByVal i_dstart As Date, ByVal i_dend As Date, ByVal t_time As Date, ByVal t_stime As Date, ByVal t_etime As Date, ByVal ii_id As Integer, ByVal p_statut As String, ByVal i_lib As String, ByVal r_dte As Date) As pls_detRow
            Dim rowpls_detRow As pls_detRow = CType(Me.NewRow,pls_detRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, pl_date, i_start, p_start, pt_dtime, Nothing, pt_tol, pt_option, dt_libelle, dt_color, t_num, t_lib, e_fname, i_id, e_lname, i_break, i_end, i_dstart, i_dend, t_time, t_stime, t_etime, ii_id, p_statut, i_lib, r_dte}
            If (Not (parentplx_empsRowBye2pls_det) Is Nothing) Then
                columnValuesArray(0) = parentplx_empsRowBye2pls_det(0)
            End If
            If (Not (parentdtRowByd2pls) Is Nothing) Then
                columnValuesArray(1) = parentdtRowByd2pls(0)
            End If
            If (Not (parenttagsRowByt2pls) Is Nothing) Then
                columnValuesArray(6) = parenttagsRowByt2pls(0)
            End If
            rowpls_detRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpls_detRow)
            Return rowpls_detRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pls_detDataTable = CType(MyBase.Clone,pls_detDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pls_detDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columne_id = MyBase.Columns("e_id")
            Me.columndt_id = MyBase.Columns("dt_id")
            Me.columnpl_date = MyBase.Columns("pl_date")
            Me.columni_start = MyBase.Columns("i_start")
            Me.columnp_start = MyBase.Columns("p_start")
            Me.columnpt_dtime = MyBase.Columns("pt_dtime")
            Me.columnt_id = MyBase.Columns("t_id")
            Me.columnpt_tol = MyBase.Columns("pt_tol")
            Me.columnpt_option = MyBase.Columns("pt_option")
            Me.columndt_libelle = MyBase.Columns("dt_libelle")
            Me.columndt_color = MyBase.Columns("dt_color")
            Me.columnt_num = MyBase.Columns("t_num")
            Me.columnt_lib = MyBase.Columns("t_lib")
            Me.columne_fname = MyBase.Columns("e_fname")
            Me.columni_id = MyBase.Columns("i_id")
            Me.columne_lname = MyBase.Columns("e_lname")
            Me.columni_break = MyBase.Columns("i_break")
            Me.columni_end = MyBase.Columns("i_end")
            Me.columni_dstart = MyBase.Columns("i_dstart")
            Me.columni_dend = MyBase.Columns("i_dend")
            Me.columnt_time = MyBase.Columns("t_time")
            Me.columnt_stime = MyBase.Columns("t_stime")
            Me.columnt_etime = MyBase.Columns("t_etime")
            Me.columnii_id = MyBase.Columns("ii_id")
            Me.columnp_statut = MyBase.Columns("p_statut")
            Me.columni_lib = MyBase.Columns("i_lib")
            Me.columnr_dte = MyBase.Columns("r_dte")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columne_id = New Global.System.Data.DataColumn("e_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_id)
            Me.columndt_id = New Global.System.Data.DataColumn("dt_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndt_id)
            Me.columnpl_date = New Global.System.Data.DataColumn("pl_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpl_date)
            Me.columni_start = New Global.System.Data.DataColumn("i_start", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_start)
            Me.columnp_start = New Global.System.Data.DataColumn("p_start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_start)
            Me.columnpt_dtime = New Global.System.Data.DataColumn("pt_dtime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpt_dtime)
            Me.columnt_id = New Global.System.Data.DataColumn("t_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_id)
            Me.columnpt_tol = New Global.System.Data.DataColumn("pt_tol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpt_tol)
            Me.columnpt_option = New Global.System.Data.DataColumn("pt_option", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpt_option)
            Me.columndt_libelle = New Global.System.Data.DataColumn("dt_libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndt_libelle)
            Me.columndt_color = New Global.System.Data.DataColumn("dt_color", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndt_color)
            Me.columnt_num = New Global.System.Data.DataColumn("t_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_num)
            Me.columnt_lib = New Global.System.Data.DataColumn("t_lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_lib)
            Me.columne_fname = New Global.System.Data.DataColumn("e_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_fname)
            Me.columni_id = New Global.System.Data.DataColumn("i_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_id)
            Me.columne_lname = New Global.System.Data.DataColumn("e_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_lname)
            Me.columni_break = New Global.System.Data.DataColumn("i_break", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_break)
            Me.columni_end = New Global.System.Data.DataColumn("i_end", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_end)
            Me.columni_dstart = New Global.System.Data.DataColumn("i_dstart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_dstart)
            Me.columni_dend = New Global.System.Data.DataColumn("i_dend", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_dend)
            Me.columnt_time = New Global.System.Data.DataColumn("t_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_time)
            Me.columnt_stime = New Global.System.Data.DataColumn("t_stime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_stime)
            Me.columnt_etime = New Global.System.Data.DataColumn("t_etime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_etime)
            Me.columnii_id = New Global.System.Data.DataColumn("ii_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnii_id)
            Me.columnp_statut = New Global.System.Data.DataColumn("p_statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_statut)
            Me.columni_lib = New Global.System.Data.DataColumn("i_lib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_lib)
            Me.columnr_dte = New Global.System.Data.DataColumn("r_dte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_dte)
            Me.columni_start.DefaultValue = CType(0,Integer)
            Me.columnp_start.DefaultValue = CType("",String)
            Me.columnt_id.DefaultValue = CType(0,Integer)
            Me.columnpt_tol.DefaultValue = CType(0,Integer)
            Me.columnpt_option.DefaultValue = CType("0",String)
            Me.columndt_color.ReadOnly = true
            Me.columndt_color.DefaultValue = CType(0,Integer)
            Me.columnt_num.ReadOnly = true
            Me.columnt_num.DefaultValue = CType("0",String)
            Me.columnt_lib.ReadOnly = true
            Me.columne_fname.ReadOnly = true
            Me.columni_id.DefaultValue = CType(0,Integer)
            Me.columne_lname.ReadOnly = true
            Me.columni_break.DefaultValue = CType(0,Integer)
            Me.columni_end.DefaultValue = CType(0,Integer)
            Me.columni_dstart.ReadOnly = true
            Me.columni_dend.ReadOnly = true
            Me.columnt_time.DefaultValue = CType(pls_detDataTable.columnt_time_defaultValue,Date)
            Me.columnt_stime.DefaultValue = CType(pls_detDataTable.columnt_stime_defaultValue,Date)
            Me.columnt_etime.DefaultValue = CType(pls_detDataTable.columnt_etime_defaultValue,Date)
            Me.columnp_statut.DefaultValue = CType("0",String)
            Me.columni_lib.DefaultValue = CType("''",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newpls_detRow() As pls_detRow
            Return CType(Me.NewRow,pls_detRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pls_detRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pls_detRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pls_detRowChangedEvent) Is Nothing) Then
                RaiseEvent pls_detRowChanged(Me, New pls_detRowChangeEvent(CType(e.Row,pls_detRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pls_detRowChangingEvent) Is Nothing) Then
                RaiseEvent pls_detRowChanging(Me, New pls_detRowChangeEvent(CType(e.Row,pls_detRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pls_detRowDeletedEvent) Is Nothing) Then
                RaiseEvent pls_detRowDeleted(Me, New pls_detRowChangeEvent(CType(e.Row,pls_detRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pls_detRowDeletingEvent) Is Nothing) Then
                RaiseEvent pls_detRowDeleting(Me, New pls_detRowChangeEvent(CType(e.Row,pls_detRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removepls_detRow(ByVal row As pls_detRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_pln = New ds_pln()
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
            attribute2.FixedValue = "pls_detDataTable"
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
    Partial Public Class dtDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRow)
        
        Private columndt_id As Global.System.Data.DataColumn
        
        Private columndt_lib As Global.System.Data.DataColumn
        
        Private columndt_desc As Global.System.Data.DataColumn
        
        Private columndt_color As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dt_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dt_libColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt_lib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dt_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dt_colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt_color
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRow
            Get
                Return CType(Me.Rows(index),dtRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtRowChanging As dtRowChangeEventHandler
        
    End Class
    
End Class
