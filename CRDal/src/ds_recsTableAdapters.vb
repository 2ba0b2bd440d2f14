' Table adapters of PrireNo.ds_recs (the readings): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_recsTableAdapters

    Partial Public Class rlxTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The adapter, connection and command array stay Nothing until their properties are first
        ''' read, and each property then builds its object on demand. Every command created in this
        ''' class is bound to the single connection held in _connection.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Slot 0 holds the join select used by Fill, and slot 1 holds the count used by FindRow.
        ''' InitCommandCollection fixes these indexes, and the methods below rely on them.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' By default Fill empties the target table before loading. Set ClearBeforeFill to
            ' False to add the fetched rows to those already in the table.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' The first read runs InitAdapter, which itself reads Connection, so the connection always
        ''' exists before any insert or update command is attached to it.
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

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Fill reads this flag on every call, so it can be switched between two fills of the same
        ''' table.
        ''' </summary>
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
            ' The mapping sends each column of the select's result set, which the adapter names
            ' "Table", to the column of the same name in the typed rlx table.
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "rlx"
            tableMapping.ColumnMappings.Add("rl_id", "rl_id")
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("t_num", "t_num")
            tableMapping.ColumnMappings.Add("r_dte", "r_dte")
            tableMapping.ColumnMappings.Add("r_type", "r_type")
            ' t_lib comes from the tags join in the select. It is mapped for reading, but neither
            ' command below writes it back, so edits to it in the table are not saved.
            tableMapping.ColumnMappings.Add("t_lib", "t_lib")
            Me._adapter.TableMappings.Add(tableMapping)
            ' OleDb binds "?" placeholders by position, not by name, so the parameters must be
            ' added in the same order as the columns in the SQL. rl_id is left out, so the
            ' database supplies the key of each new row.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (?, ?, ?, ?, ?)", Me.Connection)
            ' Size 0 with a source column means that when Update runs, each value is taken from
            ' the row being saved, in its current version.
            Me._adapter.InsertCommand.Parameters.Add("e_id", OleDbType.[Integer], 0, "e_id")
            Me._adapter.InsertCommand.Parameters.Add("t_id", OleDbType.[Integer], 0, "t_id")
            Me._adapter.InsertCommand.Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
            Me._adapter.InsertCommand.Parameters.Add("r_dte", OleDbType.[Date], 0, "r_dte")
            Me._adapter.InsertCommand.Parameters.Add("r_type", OleDbType.WChar, 0, "r_type")
            ' During Update, rows in the Modified state go through this command and rows in the
            ' Added state go through the insert above.
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE rlx SET e_id = ?, t_id = ?, t_num = ?, r_dte = ?, r_type = ? WHERE (rl_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("e_id", OleDbType.[Integer], 0, "e_id")
            Me._adapter.UpdateCommand.Parameters.Add("t_id", OleDbType.[Integer], 0, "t_id")
            Me._adapter.UpdateCommand.Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
            Me._adapter.UpdateCommand.Parameters.Add("r_dte", OleDbType.[Date], 0, "r_dte")
            Me._adapter.UpdateCommand.Parameters.Add("r_type", OleDbType.WChar, 0, "r_type")
            ' The key is read from the row's Original version. A row whose rl_id was changed in
            ' memory therefore still updates the database row it was loaded from.
            Me._adapter.UpdateCommand.Parameters.Add("Original_rl_id", OleDbType.[Integer], 0, "rl_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            ' The connection string is read from settings only once, when the connection is first
            ' needed. A later change to the setting does not reach an adapter that already has its
            ' connection.
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' An upper bound of 1 creates two slots, indexes 0 and 1.
            Me._commandCollection = New OleDbCommand(1) {}
            ' The left join keeps readings whose t_id matches no tag. For those readings, t_lib
            ' comes back as DBNull.
            Me._commandCollection(0) = New OleDbCommand("SELECT rlx.rl_id, rlx.e_id, rlx.t_id, rlx.t_num, rlx.r_dte, rlx.r_type, tags.t_lib FROM rlx LEFT JOIN tags ON rlx.t_id = tags.t_id", Me.Connection)
            ' This counts stored readings with exactly this date and tag number, so a nonzero
            ' count means a matching reading is already in the table. Date parameters carry the
            ' time of day, so a reading of the same tag at another instant on the same day does
            ' not match.
            Me._commandCollection(1) = New OleDbCommand("SELECT COUNT(*) FROM rlx WHERE (r_dte = ?) AND (t_num = ?)", Me.Connection)
            ' These parameters have no row to read from. FindRow supplies their values directly,
            ' date first and then t_num, to match the placeholders.
            Me._commandCollection(1).Parameters.Add("r_dte", OleDbType.[Date], 0, "r_dte")
            Me._commandCollection(1).Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_recs.rlxDataTable) As Integer
            ' The select is assigned again on every call, so Fill always runs the join query
            ' regardless of what was assigned before.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Adapter.Fill opens the connection if it is closed and closes it afterwards. It
            ' returns the number of rows it added to the table.
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' The command and both values go to TableAdapterQuery.Scalar in placeholder order. How the
        ''' count is turned into the nullable result is decided inside that method.
        ''' </summary>
        Public Overridable Overloads Function FindRow(ByVal r_dte As Date, ByVal t_num As String) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(1), r_dte, t_num)
        End Function

        ''' <summary>
        ''' Each changed row is sent as its own statement, chosen by the row's state. After a row is
        ''' saved, the adapter accepts its changes, so calling Update again does not resend it. The
        ''' result is the number of rows affected.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.PrireNo.ds_recs.rlxDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' The single row is wrapped in an array so that only it is saved. Pending changes in the
        ''' other rows of its table stay pending.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class rlx2TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' This adapter has the same lazy setup as rlxTableAdapter but builds no insert or update
        ''' command, so it can only read.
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
            ' The columns are the same as for rlx except t_lib, because this table is filled
            ' without the tags join.
            tableMapping.DataSetTable = "rlx2"
            tableMapping.ColumnMappings.Add("rl_id", "rl_id")
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("t_num", "t_num")
            tableMapping.ColumnMappings.Add("r_dte", "r_dte")
            tableMapping.ColumnMappings.Add("r_type", "r_type")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' This reads the same rlx table as rlxTableAdapter, but without the join, so rows
            ' carry only the t_id and no tag label.
            Me._commandCollection(0) = New OleDbCommand("SELECT rl_id, e_id, t_id, t_num, r_dte, r_type FROM rlx", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_recs.rlx2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is True, rows loaded by an earlier Fill are dropped before the
            ' new load.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class emps1TableAdapter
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
            tableMapping.DataSetTable = "emps1"
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("e_mat", "e_mat")
            tableMapping.ColumnMappings.Add("e_lname", "e_lname")
            tableMapping.ColumnMappings.Add("e_fname", "e_fname")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' This reads these four columns of every row of emps, with no filter and no ORDER BY,
            ' so row order is whatever the database returns.
            Me._commandCollection(0) = New OleDbCommand("SELECT e_id, e_mat, e_lname, e_fname FROM emps", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_recs.emps1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class tags1TableAdapter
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
            tableMapping.DataSetTable = "tags1"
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
            Me._commandCollection = New OleDbCommand(0) {}
            ' These are the same columns that tagsTableAdapter selects. This adapter has no insert
            ' or update command, so it is read-only.
            Me._commandCollection(0) = New OleDbCommand("SELECT t_id, t_lib, t_num, t_desc FROM tags", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_recs.tags1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
