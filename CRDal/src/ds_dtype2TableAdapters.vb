' Table adapters of PrireNo.ds_dtype2 (day types and their itineraries): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_dtype2TableAdapters

    Partial Public Class dayTypeTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use through Adapter. It holds the table mapping and the insert and
        ''' update commands, and Fill swaps its SelectCommand in at each call.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Index 0 reads all day types, 1 deletes one by dt_id, and 2 reads the highest dt_id. The
        ''' methods below address the commands only by these positions, so a new query must keep the
        ''' indexes in step.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' Fill empties the target table first unless a caller sets this to False after
            ' construction.
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Built lazily. InitAdapter reads Me.Connection, so the connection is created
                ' first if it does not exist yet.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' Each adapter instance has one connection, shared by its select, insert, update
                ' and query commands. The string is read from My.Settings.conn only when the
                ' connection is created, so a later change of the setting does not reach an
                ' adapter already in use.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The array is built once and reused, so parameter values from a previous call
                ' stay on a command until the next call overwrites them.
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
            ' "Table" is the name Fill gives the first result set, so this maps the select's rows
            ' onto the dataset's dayType table. The column mappings keep each name unchanged.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dayType"
            tableMapping.ColumnMappings.Add("dt_id", "dt_id")
            tableMapping.ColumnMappings.Add("dt_libelle", "dt_libelle")
            tableMapping.ColumnMappings.Add("dt_desc", "dt_desc")
            tableMapping.ColumnMappings.Add("dt_color", "dt_color")
            Me._adapter.TableMappings.Add(tableMapping)
            ' OleDb binds ? markers by position, not by name, so the parameters must be added in
            ' the column order of the statement. dt_id is not sent on insert.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO daytype (dt_libelle, dt_desc, dt_color) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("dt_libelle", OleDbType.WChar, 0, "dt_libelle")
            Me._adapter.InsertCommand.Parameters.Add("dt_desc", OleDbType.WChar, 0, "dt_desc")
            Me._adapter.InsertCommand.Parameters.Add("dt_color", OleDbType.[Integer], 0, "dt_color")
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE daytype SET dt_libelle = ?, dt_desc = ?, dt_color = ? WHERE (dt_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("dt_libelle", OleDbType.WChar, 0, "dt_libelle")
            Me._adapter.UpdateCommand.Parameters.Add("dt_desc", OleDbType.WChar, 0, "dt_desc")
            Me._adapter.UpdateCommand.Parameters.Add("dt_color", OleDbType.[Integer], 0, "dt_color")
            ' The key is read from the row's Original version, so a row whose dt_id was edited in
            ' memory still updates the record stored under its old id. No DeleteCommand is set, so
            ' records are removed with DoDel rather than through Update.
            Me._adapter.UpdateCommand.Parameters.Add("Original_dt_id", OleDbType.[Integer], 0, "dt_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT dt_id, dt_libelle, dt_desc, dt_color FROM daytype", Me.Connection)
            ' Size 0 and the source column matter only when an adapter binds the parameter from a
            ' row. Here TableAdapterQuery sets the value directly.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM daytype WHERE (dt_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            ' MAX over an empty table gives NULL, which Scalar turns into Nothing.
            Me._commandCollection(2) = New OleDbCommand("SELECT MAX(dt_id) FROM daytype", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_dtype2.dayTypeDataTable) As Integer
            ' The adapter holds one SelectCommand at a time, so the select is put back on it at
            ' each call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Fill opens a closed connection for the call and closes it again. It returns the
            ' number of rows it loaded, 0 for an empty table.
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDel(ByVal dt_id As Integer) As Integer
            ' Returns the number of records deleted: 1 for an existing id, 0 for an unknown one.
            ' The delete goes straight to the database, so a row for the id already held in a
            ' dayType table stays there until the next Fill.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), dt_id)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            ' With ids 2, 5 and 9 this gives 9. With no rows it gives Nothing.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2))
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The row's RowState picks the command: Added runs the INSERT, Modified runs the
            ' UPDATE, and Unchanged does nothing and returns 0. After a successful write the
            ' adapter accepts the row's changes, so a second call writes nothing.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class dt2itinerary1TableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Holds one command only, the join read by FillByDid.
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

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' The adapter gets only this mapping and no insert, update or delete command, so it
            ' serves for reading only.
            tableMapping.DataSetTable = "dt2itinerary1"
            tableMapping.ColumnMappings.Add("dt_id", "dt_id")
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("i_lib", "i_lib")
            tableMapping.ColumnMappings.Add("i_start", "i_start")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' The inner join drops links whose i_id has no itinerary row, and ORDER BY i_start
            ' returns the rows in start order. For dt_id 4 with links at i_start 30 and 10, the
            ' row at 10 comes first.
            Me._commandCollection(0) = New OleDbCommand("SELECT dt2itinerary.dt_id, dt2itinerary.i_id, itinerary.i_lib, dt2itinerary.i_start FROM dt2itinerary INNER JOIN itinerary ON dt2itinerary.i_id = itinerary.i_id WHERE (dt2itinerary.dt_id = ?) ORDER BY dt2itinerary.i_start", Me.Connection)
            Me._commandCollection(0).Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
        End Sub

        Public Overridable Overloads Function FillByDid(ByVal dataTable As Global.PrireNo.ds_dtype2.dt2itinerary1DataTable, ByVal dt_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The value is set by hand here rather than through TableAdapterQuery, and it stays on
            ' the command after the call.
            Me.Adapter.SelectCommand.Parameters(0).Value = dt_id
            ' With ClearBeforeFill True, the table then holds only the links of this one day type.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class dt2itineraryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Index 0 counts links at one start value, 1 deletes every link of a day type, and 2
        ''' deletes the links at one start value.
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

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dt2itinerary"
            tableMapping.ColumnMappings.Add("dt2it_id", "dt2it_id")
            tableMapping.ColumnMappings.Add("dt_id", "dt_id")
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("i_start", "i_start")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Only an insert command is set. Update can write Added rows, but a Modified or
            ' Deleted row has no command to run and makes Update throw. dt2it_id is not sent.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO dt2itinerary (dt_id, i_id, i_start) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            Me._adapter.InsertCommand.Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._adapter.InsertCommand.Parameters.Add("i_start", OleDbType.[Integer], 0, "i_start")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(2) {}
            ' COUNT always returns one row, so FinIstart gives 0 rather than Nothing when no link
            ' matches. For dt_id 4 with two links at i_start 10, FinIstart(4, 10) gives 2.
            Me._commandCollection(0) = New OleDbCommand("SELECT COUNT(*) FROM dt2itinerary WHERE (dt_id = ?) AND (i_start = ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            Me._commandCollection(0).Parameters.Add("i_start", OleDbType.[Integer], 0, "i_start")
            ' Removes every link of the day type in one statement. DoDelDid returns how many were
            ' removed.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM dt2itinerary WHERE (dt_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            Me._commandCollection(2) = New OleDbCommand("DELETE FROM dt2itinerary WHERE (dt_id = ?) AND (i_start = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            Me._commandCollection(2).Parameters.Add("i_start", OleDbType.[Integer], 0, "i_start")
        End Sub

        Public Overridable Overloads Function FinIstart(ByVal dt_id As Integer, ByVal i_start As Integer) As Global.System.Nullable(Of Integer)
            ' Values are bound in the order dt_id, i_start, which matches the order of the markers
            ' in the statement.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(0), dt_id, i_start)
        End Function

        Public Overridable Overloads Function DoDelDid(ByVal dt_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), dt_id)
        End Function

        Public Overridable Overloads Function DeleteIstart(ByVal dt_id As Integer, ByVal i_start As Integer) As Integer
            ' Returns the number of links removed. It is more than one if several links share the
            ' day type and start value.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(2), dt_id, i_start)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' A row already written is Unchanged after the first Update, so passing it again
            ' writes nothing.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class itineraryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Index 0 reads all itineraries and 1 reads the highest i_id.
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

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "itinerary"
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("i_lib", "i_lib")
            tableMapping.ColumnMappings.Add("i_desc", "i_desc")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Only inserts are wired here, and i_id is not sent. A Modified or Deleted row passed
            ' to Update finds no command and makes it throw.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO itinerary (i_lib, i_desc) VALUES (?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("i_lib", OleDbType.WChar, 0, "i_lib")
            Me._adapter.InsertCommand.Parameters.Add("i_desc", OleDbType.WChar, 0, "i_desc")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT i_id, i_lib, i_desc FROM itinerary", Me.Connection)
            ' Scalar returns Nothing when the table is empty, for example when getLast runs before
            ' the first insert.
            Me._commandCollection(1) = New OleDbCommand("SELECT MAX(i_id) FROM itinerary", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_dtype2.itineraryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of itinerary rows loaded.
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(1))
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class pathsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Holds only the select of all paths.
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

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "paths"
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("p_lib", "p_lib")
            tableMapping.ColumnMappings.Add("p_desc", "p_desc")
            ' No insert, update or delete command is set, and the class has no Update method, so
            ' paths are only read through it.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT p_id, p_lib, p_desc FROM paths", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_dtype2.pathsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns how many rows were loaded, 0 on an empty table.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
