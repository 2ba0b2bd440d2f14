' Table adapters of PrireNo.ds_evnts (events and their tags): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_evntsTableAdapters

    Partial Public Class evtsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' One adapter per instance is shared by every Fill and Update call; WithEvents allows
        ''' Handles clauses on its events.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        ''' <summary>
        ''' One connection is created lazily from My.Settings.conn and is handed to the adapter's
        ''' commands and to every command in _commandCollection.
        ''' </summary>
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Each public query method reads a fixed slot of this array, so the order set in
        ''' InitCommandCollection must stay in step with those methods.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill starts True, so a Fill replaces the table's contents unless a caller
        ''' switches it off.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Built lazily, so a new instance runs InitAdapter only when a Fill or Update first needs
        ''' the adapter.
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
        ''' The first read also creates the connection, because each command is constructed with
        ''' Me.Connection.
        ''' </summary>
        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' When False, Fill adds the query's rows to what the DataTable already holds instead of
        ''' emptying it first.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' "Table" is the default name DataAdapter.Fill gives a result set, so this mapping routes
        ''' the SELECT's columns by name into the evts DataTable. Only insert and update commands
        ''' are set; no DeleteCommand exists, so single rows are removed with DoDel.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "evts"
            tableMapping.ColumnMappings.Add("ev_id", "ev_id")
            tableMapping.ColumnMappings.Add("ev_name", "ev_name")
            tableMapping.ColumnMappings.Add("ev_desc", "ev_desc")
            tableMapping.ColumnMappings.Add("ev_comb", "ev_comb")
            tableMapping.ColumnMappings.Add("ev_comb_num", "ev_comb_num")
            tableMapping.ColumnMappings.Add("ev_type", "ev_type")
            Me._adapter.TableMappings.Add(tableMapping)
            ' ev_id is left out of the column list, so the database supplies it. OleDb binds ?
            ' placeholders by position, not by name, so the five parameters below must be added in
            ' exactly this order.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO evts (ev_name, ev_desc, ev_comb, ev_comb_num, ev_type) VALUES (?, ?, ?, ?, ?)", Me.Connection)
            ' Size 0 lets the provider size the value from the data; the last argument names the
            ' DataRow column whose current value is sent.
            Me._adapter.InsertCommand.Parameters.Add("ev_name", OleDbType.WChar, 0, "ev_name")
            Me._adapter.InsertCommand.Parameters.Add("ev_desc", OleDbType.WChar, 0, "ev_desc")
            Me._adapter.InsertCommand.Parameters.Add("ev_comb", OleDbType.WChar, 0, "ev_comb")
            Me._adapter.InsertCommand.Parameters.Add("ev_comb_num", OleDbType.WChar, 0, "ev_comb_num")
            Me._adapter.InsertCommand.Parameters.Add("ev_type", OleDbType.WChar, 0, "ev_type")
            ' Same positional rule as the insert: five SET values first, then the key for the
            ' WHERE clause.
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE evts SET ev_name = ?, ev_desc = ?, ev_comb = ?, ev_comb_num = ?, ev_type = ? WHERE (ev_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("ev_name", OleDbType.WChar, 0, "ev_name")
            Me._adapter.UpdateCommand.Parameters.Add("ev_desc", OleDbType.WChar, 0, "ev_desc")
            Me._adapter.UpdateCommand.Parameters.Add("ev_comb", OleDbType.WChar, 0, "ev_comb")
            Me._adapter.UpdateCommand.Parameters.Add("ev_comb_num", OleDbType.WChar, 0, "ev_comb_num")
            Me._adapter.UpdateCommand.Parameters.Add("ev_type", OleDbType.WChar, 0, "ev_type")
            ' Binding the key to the Original version finds the row as it was loaded, even if
            ' ev_id was changed in memory since.
            Me._adapter.UpdateCommand.Parameters.Add("Original_ev_id", OleDbType.[Integer], 0, "ev_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        ''' <summary>
        ''' New OleDbCommand(2) {} gives an upper bound, so the array holds three commands, slots 0
        ''' to 2.
        ''' </summary>
        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT ev_id, ev_name, ev_desc, ev_comb, ev_comb_num, ev_type FROM evts", Me.Connection)
            ' The single positional parameter is filled with the id by DoDel.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM evts WHERE (ev_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("ev_id", OleDbType.[Integer], 0, "ev_id")
            ' MAX over the whole table: with ev_id values 3, 5 and 9 the query yields 9.
            Me._commandCollection(2) = New OleDbCommand("SELECT MAX(ev_id) FROM evts", Me.Connection)
        End Sub

        ''' <summary>
        ''' The shared adapter's SelectCommand is set to slot 0 on every call, and Fill returns the
        ''' number of rows loaded. Example: with ClearBeforeFill True, a table holding 4 old rows
        ''' and 6 rows in evts ends with 6 rows and returns 6.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_evnts.evtsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Deletes the row in the database only; a copy already loaded in a DataTable stays there
        ''' until the next Fill.
        ''' </summary>
        Public Overridable Overloads Function DoDel(ByVal ev_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), ev_id)
        End Function

        ''' <summary>
        ''' Returns what TableAdapterQuery.Scalar gives for the MAX query. Since the insert never
        ''' sets ev_id, this is the highest key the database has assigned among the rows still
        ''' present.
        ''' </summary>
        Public Overridable Overloads Function GetLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2))
        End Function

        ''' <summary>
        ''' The row is wrapped in an array so only it is sent. An Added row runs InsertCommand, a
        ''' Modified row runs UpdateCommand and an Unchanged row runs nothing. A Deleted row makes
        ''' DataAdapter.Update throw, because no DeleteCommand is set.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class t_evtsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Fill, FillClavier and FillUnique each reassign this adapter's SelectCommand before
        ''' loading, so the last call decides which query it holds.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Six commands: slots 0, 3 and 4 are SELECTs used as SelectCommand, while slots 1, 2 and 5
        ''' run through TableAdapterQuery.
        ''' </summary>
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

        ''' <summary>
        ''' All three SELECT forms return the same four columns, so one mapping onto t_evts serves
        ''' them all. No DeleteCommand is set: single rows go through DoDel and bulk removal through
        ''' DoDeleteClavier.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "t_evts"
            tableMapping.ColumnMappings.Add("t_evts_id", "t_evts_id")
            tableMapping.ColumnMappings.Add("t_evts_lib", "t_evts_lib")
            tableMapping.ColumnMappings.Add("t_type", "t_type")
            tableMapping.ColumnMappings.Add("t_evts_num", "t_evts_num")
            Me._adapter.TableMappings.Add(tableMapping)
            ' t_evts_id is left for the database to supply; the parameters must follow the
            ' placeholder order lib, type, num.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO t_evts (t_evts_lib, t_type, t_evts_num) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("t_evts_lib", OleDbType.WChar, 0, "t_evts_lib")
            Me._adapter.InsertCommand.Parameters.Add("t_type", OleDbType.WChar, 0, "t_type")
            Me._adapter.InsertCommand.Parameters.Add("t_evts_num", OleDbType.WChar, 0, "t_evts_num")
            ' The key parameter comes last, after the three SET values, and uses the Original
            ' version so the WHERE clause matches the row as it was loaded.
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE t_evts SET t_evts_lib = ?, t_type = ?, t_evts_num = ? WHERE (t_evts_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("t_evts_lib", OleDbType.WChar, 0, "t_evts_lib")
            Me._adapter.UpdateCommand.Parameters.Add("t_type", OleDbType.WChar, 0, "t_type")
            Me._adapter.UpdateCommand.Parameters.Add("t_evts_num", OleDbType.WChar, 0, "t_evts_num")
            Me._adapter.UpdateCommand.Parameters.Add("Original_t_evts_id", OleDbType.[Integer], 0, "t_evts_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 5 gives six slots, 0 to 5.
            Me._commandCollection = New OleDbCommand(5) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT t_evts_id, t_evts_lib, t_type, t_evts_num FROM t_evts", Me.Connection)
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM t_evts WHERE (t_evts_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("t_evts_id", OleDbType.[Integer], 0, "t_evts_id")
            ' Takes no parameters and removes every row whose t_type is 'c' in one statement.
            Me._commandCollection(2) = New OleDbCommand("DELETE FROM t_evts WHERE (t_type = 'c')", Me.Connection)
            ' Uses the same filter as the delete in slot 2 and orders by ascending t_evts_id.
            Me._commandCollection(3) = New OleDbCommand("SELECT t_evts_id, t_evts_lib, t_type, t_evts_num FROM t_evts WHERE (t_type = 'c') ORDER BY t_evts_id", Me.Connection)
            ' There is no ORDER BY, so row order is left to the database.
            Me._commandCollection(4) = New OleDbCommand("SELECT t_evts_id, t_evts_lib, t_type, t_evts_num FROM t_evts WHERE (t_type = 'u')", Me.Connection)
            ' MAX runs over the whole table, whatever the t_type.
            Me._commandCollection(5) = New OleDbCommand("SELECT MAX(t_evts_id) FROM t_evts", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_evnts.t_evtsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Removes one row by key in the database only; loaded DataTables keep it until they are
        ''' refilled.
        ''' </summary>
        Public Overridable Overloads Function DoDel(ByVal t_evts_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), t_evts_id)
        End Function

        ''' <summary>
        ''' Passes on TableAdapterQuery.NonQuery's result for the parameterless delete of all 'c'
        ''' rows.
        ''' </summary>
        Public Overridable Overloads Function DoDeleteClavier() As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(2))
        End Function

        ''' <summary>
        ''' Loads only 'c' rows, in ascending t_evts_id order. With ClearBeforeFill True, rows of
        ''' other types already in the table are dropped as well.
        ''' </summary>
        Public Overridable Overloads Function FillClavier(ByVal dataTable As Global.PrireNo.ds_evnts.t_evtsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Loads only 'u' rows. With ClearBeforeFill False, calling FillClavier and then FillUnique
        ''' on one table gathers both kinds.
        ''' </summary>
        Public Overridable Overloads Function FillUnique(ByVal dataTable As Global.PrireNo.ds_evnts.t_evtsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function GetLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(5))
        End Function

        ''' <summary>
        ''' Sends every Added or Modified row of the table in one call; any Deleted row makes it
        ''' throw, since no DeleteCommand is set.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.PrireNo.ds_evnts.t_evtsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Single-row form of the same update, for callers holding just one changed row.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class tagsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' InitAdapter sets only a mapping, with no insert or update command, and the class exposes
        ''' no Update, so tags can be loaded but not written back here.
        ''' </summary>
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
            tableMapping.DataSetTable = "tags"
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("t_lib", "t_lib")
            tableMapping.ColumnMappings.Add("t_num", "t_num")
            tableMapping.ColumnMappings.Add("t_desc", "t_desc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 0 gives a single slot.
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT t_id, t_lib, t_num, t_desc FROM tags", Me.Connection)
        End Sub

        ''' <summary>
        ''' Loads every tags row with no ORDER BY, so the order is whatever the database returns.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_evnts.tagsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
