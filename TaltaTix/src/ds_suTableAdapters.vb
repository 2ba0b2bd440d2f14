' Table adapters of ds_su (users and their rights): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_suTableAdapters

    Partial Public Class syrevan_intrfTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use of Adapter; holds the table mapping, and it receives whichever
        ''' select command a fill method assigns before filling.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        ''' <summary>
        ''' Built lazily from the connection string in My.Settings.conn; every command of this
        ''' adapter, including those made in InitCommandCollection, is bound to this one connection
        ''' object.
        ''' </summary>
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Queries held by position; each method picks its command by index, so the order set in
        ''' InitCommandCollection must stay in step with those methods.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' Defaults to clearing, so a fill replaces the table's rows instead of adding to what
            ' is already there.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Lazy: the adapter and its mapping are built on the first read, and the same instance is
        ''' returned on every later read.
        ''' </summary>
        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        ''' <summary>
        ''' The array is built once and the same commands come back each time, so a parameter value
        ''' set on one stays there until it is overwritten.
        ''' </summary>
        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Maps the default source table name "Table" onto the syrevan_intrf data-set table; the
        ''' column mappings are one to one, so each column of the SELECT lands in the column of the
        ''' same name.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "syrevan_intrf"
            tableMapping.ColumnMappings.Add("si_id", "si_id")
            tableMapping.ColumnMappings.Add("si_lib", "si_lib")
            tableMapping.ColumnMappings.Add("si_desc", "si_desc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' New OleDbCommand(0) {} declares upper bound 0, that is a one-element array holding
            ' just the select at index 0.
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT si_id, si_lib, si_desc FROM syrevan_intrf", Me.Connection)
        End Sub

        ''' <summary>
        ''' Assigns the select command on every call rather than once at setup. DbDataAdapter.Fill
        ''' opens a closed connection for the call and closes it again, and returns the number of
        ''' rows added or refreshed, so an empty syrevan_intrf table gives 0.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.TaltaTix.ds_su.syrevan_intrfDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class syrevan_oplogsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "syrevan_oplogs"
            tableMapping.ColumnMappings.Add("opl_id", "opl_id")
            tableMapping.ColumnMappings.Add("u_id", "u_id")
            tableMapping.ColumnMappings.Add("opl_time", "opl_time")
            tableMapping.ColumnMappings.Add("si_lib", "si_lib")
            tableMapping.ColumnMappings.Add("opl_type", "opl_type")
            tableMapping.ColumnMappings.Add("opl_note", "opl_note")
            tableMapping.ColumnMappings.Add("opl_info1", "opl_info1")
            tableMapping.ColumnMappings.Add("opl_info2", "opl_info2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' OleDb binds ? placeholders by position, not by name, so the single parameter added
            ' next is the one compared with u_id.
            Me._commandCollection(0) = New OleDbCommand("DELETE FROM syrevan_oplogs WHERE (u_id = ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
        End Sub

        ''' <summary>
        ''' Passes the index-0 delete and the user id to TableAdapterQuery.NonQuery and returns its
        ''' Integer result; for example DeleteUserId(7) runs the DELETE with u_id = 7 against the
        ''' log rows of that user.
        ''' </summary>
        Public Overridable Overloads Function DeleteUserId(ByVal u_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(0), u_id)
        End Function
    End Class

    Partial Public Class syrevan_uiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "syrevan_ui"
            tableMapping.ColumnMappings.Add("sui_id", "sui_id")
            tableMapping.ColumnMappings.Add("u_id", "u_id")
            tableMapping.ColumnMappings.Add("si_id", "si_id")
            tableMapping.ColumnMappings.Add("sui_view", "sui_view")
            tableMapping.ColumnMappings.Add("sui_edit", "sui_edit")
            ' These last two mapped columns come from the joined syrevan_intrf table, not from
            ' syrevan_ui.
            tableMapping.ColumnMappings.Add("si_lib", "si_lib")
            tableMapping.ColumnMappings.Add("si_desc", "si_desc")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Only an InsertCommand is set up here. Update sends rows through it, and each
            ' parameter takes its value from the row column named as the fourth argument, in the
            ' order of the ? marks: u_id, si_id, sui_view, sui_edit. si_lib and si_desc, brought
            ' in by the join, are not written back.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO syrevan_ui (u_id, si_id, sui_view, sui_edit) VALUES (?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            Me._adapter.InsertCommand.Parameters.Add("si_id", OleDbType.[Integer], 0, "si_id")
            Me._adapter.InsertCommand.Parameters.Add("sui_view", OleDbType.[Integer], 0, "sui_view")
            Me._adapter.InsertCommand.Parameters.Add("sui_edit", OleDbType.[Integer], 0, "sui_edit")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 1 gives two slots: 0 is the joined select used by FillBy, 1 is the
            ' delete used by DeleteUser.
            Me._commandCollection = New OleDbCommand(1) {}
            ' The INNER JOIN drops any syrevan_ui row whose si_id has no match in syrevan_intrf,
            ' so FillBy returns only rights tied to an existing syrevan_intrf entry.
            Me._commandCollection(0) = New OleDbCommand("SELECT syrevan_ui.sui_id, syrevan_ui.u_id, syrevan_ui.si_id, syrevan_ui.sui_view, syrevan_ui.sui_edit, syrevan_intrf.si_lib, syrevan_intrf.si_desc FROM syrevan_ui INNER JOIN syrevan_intrf ON syrevan_ui.si_id = syrevan_intrf.si_id WHERE (syrevan_ui.u_id = ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM syrevan_ui WHERE (u_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
        End Sub

        Public Overridable Overloads Function FillBy(ByVal dataTable As Global.TaltaTix.ds_su.syrevan_uiDataTable, ByVal u_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Stores u_id in the select's only parameter before filling. With ClearBeforeFill True
            ' the table then holds just that user's rows; FillBy(t, 3) leaves only rows with u_id
            ' = 3.
            Me.Adapter.SelectCommand.Parameters(0).Value = u_id
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DeleteUser(ByVal u_id As Integer) As Integer
            ' Removes the user's rights rows by passing the index-1 delete and the id to
            ' TableAdapterQuery.NonQuery, and returns its Integer result.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), u_id)
        End Function

        ''' <summary>
        ''' Returns the count of rows the adapter processed; with only InsertCommand configured,
        ''' rows in the Added state are the ones sent to the database.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.TaltaTix.ds_su.syrevan_uiDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class syrevan_userTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "syrevan_user"
            tableMapping.ColumnMappings.Add("u_id", "u_id")
            tableMapping.ColumnMappings.Add("u_name", "u_name")
            tableMapping.ColumnMappings.Add("u_psw", "u_psw")
            tableMapping.ColumnMappings.Add("u_boss", "u_boss")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The insert lists u_id explicitly, so the row must carry its own id, for example one
            ' above what GetLast returns.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO syrevan_user (u_id, u_name, u_psw, u_boss) VALUES (?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            ' u_name and u_psw are bound as WChar strings; with size 0 the provider infers the
            ' size from each value.
            Me._adapter.InsertCommand.Parameters.Add("u_name", OleDbType.WChar, 0, "u_name")
            Me._adapter.InsertCommand.Parameters.Add("u_psw", OleDbType.WChar, 0, "u_psw")
            Me._adapter.InsertCommand.Parameters.Add("u_boss", OleDbType.[Integer], 0, "u_boss")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 5 gives six commands: 0 select all, 1 delete by id, 2 select by id, 3
            ' MAX(u_id), 4 set u_boss, 5 set u_psw. Each method below names its index.
            Me._commandCollection = New OleDbCommand(5) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT u_id, u_name, u_psw, u_boss FROM syrevan_user", Me.Connection)
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM syrevan_user WHERE (u_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            Me._commandCollection(2) = New OleDbCommand("SELECT u_id, u_name, u_psw, u_boss FROM syrevan_user WHERE (u_id = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            Me._commandCollection(3) = New OleDbCommand("SELECT MAX(u_id) FROM syrevan_user", Me.Connection)
            Me._commandCollection(4) = New OleDbCommand("UPDATE syrevan_user SET u_boss = ? WHERE (u_id = ?)", Me.Connection)
            ' Parameters are added in the order of the ? marks, u_boss then u_id; swapping them
            ' would bind the id into SET and the u_boss value into WHERE, because OleDb ignores
            ' parameter names.
            Me._commandCollection(4).Parameters.Add("u_boss", OleDbType.[Integer], 0, "u_boss")
            Me._commandCollection(4).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
            Me._commandCollection(5) = New OleDbCommand("UPDATE syrevan_user SET u_psw = ? WHERE (u_id = ?)", Me.Connection)
            Me._commandCollection(5).Parameters.Add("u_psw", OleDbType.WChar, 0, "u_psw")
            Me._commandCollection(5).Parameters.Add("u_id", OleDbType.[Integer], 0, "u_id")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.TaltaTix.ds_su.syrevan_userDataTable) As Integer
            ' Reassigns SelectCommand to index 0 each time, because GetDataById leaves the index-2
            ' command on the shared adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDelete(ByVal u_id As Integer) As Integer
            ' Deletes the syrevan_user row with this id through TableAdapterQuery.NonQuery and
            ' returns its Integer result.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), u_id)
        End Function

        Public Overridable Overloads Function GetDataById(ByVal u_id As Integer) As Global.TaltaTix.ds_su.syrevan_userDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' The id goes into the index-2 select before filling; the same command keeps that
            ' value until the next call.
            Me.Adapter.SelectCommand.Parameters(0).Value = u_id
            ' Builds a fresh table on each call, so ClearBeforeFill plays no part; an id with no
            ' row yields an empty table, and one matching row yields one row.
            Dim dataTable As New Global.TaltaTix.ds_su.syrevan_userDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overridable Overloads Function GetLast() As Global.System.Nullable(Of Integer)
            ' MAX over syrevan_user: ids 1, 2 and 5 give 5. On an empty table SQL MAX yields NULL,
            ' which the Nullable return type can hold.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(3))
        End Function

        Public Overridable Overloads Function SetBoss(ByVal u_boss As Integer, ByVal u_id As Integer) As Integer
            ' Argument order follows the SQL, u_boss value first and id second; SetBoss(1, 4) runs
            ' the UPDATE with u_boss = 1 WHERE u_id = 4.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(4), u_boss, u_id)
        End Function

        Public Overridable Overloads Function UpdatePsw(ByVal u_psw As String, ByVal u_id As Integer) As Integer
            ' Writes the string passed in as u_psw unchanged, bound as WChar, and returns the
            ' Integer result of TableAdapterQuery.NonQuery as is.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(5), u_psw, u_id)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the one row in an array so Adapter.Update processes only that row, through the
            ' InsertCommand set up in InitAdapter when the row is Added.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace
