' Table adapters of PrireNo.ds_paths (paths and their checkpoints): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_pathsTableAdapters

    Partial Public Class path2tags1TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created lazily by InitAdapter. It has a table mapping but no insert, update or delete
        ''' command, so this adapter only reads.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill defaults to True, so FillByPid empties the table before loading the rows
        ''' of the requested path.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' On first use this builds the adapter with its mapping; later calls return the
                ' same instance.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' Each table adapter builds its own connection from the same My.Settings.conn
                ' string, so adapters do not share a connection object.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The command array is built once; FillByPid then reuses command 0 and overwrites
                ' its parameter value on every call.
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
            ' The mapping covers seven path2tags columns plus t_lib and t_num, which come from the
            ' tags table through the join in command 0. The DataTable therefore holds each
            ' checkpoint together with its tag's label and number.
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "path2tags1"
            tableMapping.ColumnMappings.Add("pt_id", "pt_id")
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("pt_dtime", "pt_dtime")
            tableMapping.ColumnMappings.Add("pt_tol", "pt_tol")
            tableMapping.ColumnMappings.Add("pt_order", "pt_order")
            tableMapping.ColumnMappings.Add("pt_option", "pt_option")
            tableMapping.ColumnMappings.Add("t_lib", "t_lib")
            tableMapping.ColumnMappings.Add("t_num", "t_num")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' The INNER JOIN drops any path2tags row whose t_id has no row in tags. Rows are
            ' sorted by pt_dtime, and pt_order breaks ties. For example, checkpoints at pt_dtime
            ' 10 (order 2), 10 (order 1) and 5 come back as 5, then 10/1, then 10/2.
            Me._commandCollection(0) = New OleDbCommand("SELECT path2tags.pt_id, path2tags.p_id, path2tags.t_id, path2tags.pt_dtime, path2tags.pt_tol, path2tags.pt_order, path2tags.pt_option, tags.t_lib, tags.t_num FROM path2tags INNER JOIN tags ON path2tags.t_id = tags.t_id WHERE (path2tags.p_id = ?) ORDER BY path2tags.pt_dtime, path2tags.pt_order", Me.Connection)
            ' This single positional parameter supplies the p_id in the WHERE clause. FillByPid
            ' sets its Value directly instead of taking it from a row.
            Me._commandCollection(0).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
        End Sub

        Public Overridable Overloads Function FillByPid(ByVal dataTable As Global.PrireNo.ds_paths.path2tags1DataTable, ByVal p_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The value is written into the shared command and stays there until the next call.
            ' The select is set on the adapter first, so Parameters(0) refers to this command.
            Me.Adapter.SelectCommand.Parameters(0).Value = p_id
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of rows the adapter loaded. A p_id with no checkpoints loads
            ' nothing and returns 0.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class path2tags2TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use with only a table mapping. Deletion goes through command 1, not
        ''' through the adapter's Update.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Defaults to clearing before Fill, so the table always mirrors the whole joined query.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' The mapping is built here only once, whichever member reaches Adapter first.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection object is created from My.Settings.conn when first needed and
                ' kept in _connection for every command of this adapter.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' Commands 0 (select all) and 1 (delete by path) are created together on first
                ' access.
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
            ' This mapping uses the same nine columns as path2tags1's, but it targets the
            ' path2tags2 table of the data set.
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "path2tags2"
            tableMapping.ColumnMappings.Add("pt_id", "pt_id")
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("pt_dtime", "pt_dtime")
            tableMapping.ColumnMappings.Add("pt_tol", "pt_tol")
            tableMapping.ColumnMappings.Add("pt_order", "pt_order")
            tableMapping.ColumnMappings.Add("pt_option", "pt_option")
            tableMapping.ColumnMappings.Add("t_lib", "t_lib")
            tableMapping.ColumnMappings.Add("t_num", "t_num")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(1) {}
            ' Unlike path2tags1, there is no WHERE clause: every path's checkpoints are loaded.
            ' They are grouped by p_id, and within a path the latest pt_dtime comes first, so the
            ' first row of each group has that path's largest pt_dtime.
            Me._commandCollection(0) = New OleDbCommand("SELECT path2tags.pt_id, path2tags.p_id, path2tags.t_id, path2tags.pt_dtime, path2tags.pt_tol, path2tags.pt_order, path2tags.pt_option, tags.t_lib, tags.t_num FROM path2tags INNER JOIN tags ON path2tags.t_id = tags.t_id ORDER BY path2tags.p_id, path2tags.pt_dtime DESC", Me.Connection)
            ' This is the same statement as path2tagsTableAdapter's command 2: it removes every
            ' checkpoint of the path and leaves the paths row untouched.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM path2tags WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
        End Sub

        ''' <summary>
        ''' Returns the count of rows loaded across all paths.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_paths.path2tags2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DeleteByPid(ByVal p_id As Integer) As Integer
            ' The path id is passed as the only value, for the single ? in the DELETE.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), p_id)
        End Function
    End Class

    Partial Public Class path2tagsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' This adapter has an InsertCommand but no update or delete command. Changes other than
        ''' inserts go through the commands in CommandCollection.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill is True by default, so Fill reloads the full path2tags table from
        ''' scratch.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Builds the mapping and insert command once, on the first access.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' Created on first access from My.Settings.conn; the insert command and all seven
                ' collection commands then share this instance.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The seven commands are built together; each public method below is tied to one
                ' fixed index.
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
            ' path2tags is mapped on its own, without the tags columns, because command 0 reads
            ' the plain table.
            tableMapping.DataSetTable = "path2tags"
            tableMapping.ColumnMappings.Add("pt_id", "pt_id")
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("t_id", "t_id")
            tableMapping.ColumnMappings.Add("pt_dtime", "pt_dtime")
            tableMapping.ColumnMappings.Add("pt_tol", "pt_tol")
            tableMapping.ColumnMappings.Add("pt_order", "pt_order")
            tableMapping.ColumnMappings.Add("pt_option", "pt_option")
            Me._adapter.TableMappings.Add(tableMapping)
            ' pt_id is not in the column list, so the database supplies it. The six parameters
            ' below follow the order of the ? marks. pt_dtime, pt_tol and pt_order are integers,
            ' and pt_option is text.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO path2tags (p_id, t_id, pt_dtime, pt_tol, pt_order, pt_option) VALUES (?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            Me._adapter.InsertCommand.Parameters.Add("t_id", OleDbType.[Integer], 0, "t_id")
            Me._adapter.InsertCommand.Parameters.Add("pt_dtime", OleDbType.[Integer], 0, "pt_dtime")
            Me._adapter.InsertCommand.Parameters.Add("pt_tol", OleDbType.[Integer], 0, "pt_tol")
            Me._adapter.InsertCommand.Parameters.Add("pt_order", OleDbType.[Integer], 0, "pt_order")
            Me._adapter.InsertCommand.Parameters.Add("pt_option", OleDbType.WChar, 0, "pt_option")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' An upper bound of 6 gives seven commands, indexes 0 to 6. Adding or removing one
            ' shifts the index each method below relies on.
            Me._commandCollection = New OleDbCommand(6) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT pt_id, p_id, t_id, pt_dtime, pt_tol, pt_order, pt_option FROM path2tags", Me.Connection)
            ' COUNT(t_id) counts the path's rows with a non-null t_id, which is 0 for a path with
            ' no checkpoints.
            Me._commandCollection(1) = New OleDbCommand("SELECT COUNT(t_id) FROM path2tags WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            Me._commandCollection(2) = New OleDbCommand("DELETE FROM path2tags WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            ' Both keys must match, so a pt_id that belongs to another path deletes nothing.
            Me._commandCollection(3) = New OleDbCommand("DELETE FROM path2tags WHERE (p_id = ?) AND (pt_id = ?)", Me.Connection)
            Me._commandCollection(3).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            Me._commandCollection(3).Parameters.Add("pt_id", OleDbType.[Integer], 0, "pt_id")
            ' Counts the checkpoints of all paths that point at this tag; 0 means no path uses it.
            Me._commandCollection(4) = New OleDbCommand("SELECT COUNT(*) FROM path2tags WHERE (t_id = ?)", Me.Connection)
            Me._commandCollection(4).Parameters.Add("t_id", OleDbType.[Integer], 0, "t_id")
            ' MAX gives the largest pt_dtime of the path, or NULL when the path has no rows. The
            ' same SQL appears as pathsTableAdapter's command 3.
            Me._commandCollection(5) = New OleDbCommand("SELECT MAX(pt_dtime) FROM path2tags WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(5).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            ' The parameters are added in ? order, with the new pt_dtime first and the two keys
            ' after it. UpdateDTime must pass its values in that same order.
            Me._commandCollection(6) = New OleDbCommand("UPDATE path2tags SET pt_dtime = ? WHERE (p_id = ?) AND (pt_id = ?)", Me.Connection)
            Me._commandCollection(6).Parameters.Add("pt_dtime", OleDbType.[Integer], 0, "pt_dtime")
            Me._commandCollection(6).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            Me._commandCollection(6).Parameters.Add("pt_id", OleDbType.[Integer], 0, "pt_id")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_paths.path2tagsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Without clearing, rows loaded again would be added to or merged with those already
            ' in the table.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function CountT_id(ByVal p_id As Integer) As Global.System.Nullable(Of Integer)
            ' Forwards only the path id for the single ? in command 1.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(1), p_id)
        End Function

        Public Overridable Overloads Function DeletePid(ByVal p_id As Integer) As Integer
            ' Removes every checkpoint of the path in one statement; it does not touch the paths
            ' table.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(2), p_id)
        End Function

        Public Overridable Overloads Function DeleteTid(ByVal p_id As Integer, ByVal pt_id As Integer) As Integer
            ' The argument order p_id, pt_id matches the ? order in command 3.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(3), p_id, pt_id)
        End Function

        Public Overridable Overloads Function FindTag(ByVal t_id As Integer) As Global.System.Nullable(Of Integer)
            ' The tag id binds to command 4's only ?.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(4), t_id)
        End Function

        Public Overridable Overloads Function getPathLength(ByVal p_id As Integer) As Global.System.Nullable(Of Integer)
            ' Returns the latest checkpoint time of the path. That time is NULL in SQL when the
            ' path is empty.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(5), p_id)
        End Function

        Public Overridable Overloads Function UpdateDTime(ByVal pt_dtime As Integer, ByVal p_id As Integer, ByVal pt_id As Integer) As Integer
            ' The values are passed in the order pt_dtime, p_id, pt_id to match the SET clause
            ' first and then the WHERE clause.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(6), pt_dtime, p_id, pt_id)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Only the passed row is written, and only an insert is available, so the row must be
            ' newly added.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class pathsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use with insert and update commands. Row deletion goes through DoDel
        ''' instead.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill is True from construction, so Fill reloads the whole paths list.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Creates the adapter with its mapping, insert and update commands on first
                ' access.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection is created once from My.Settings.conn and reused by both adapter
                ' commands and all four collection commands.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The four commands are built on first access, and each later call reuses them by
                ' index.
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
            Me._adapter.TableMappings.Add(tableMapping)
            ' p_id is not inserted and is left for the database to supply. p_lib and p_desc are
            ' bound in that order.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO paths (p_lib, p_desc) VALUES (?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("p_lib", OleDbType.WChar, 0, "p_lib")
            Me._adapter.InsertCommand.Parameters.Add("p_desc", OleDbType.WChar, 0, "p_desc")
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE paths SET p_lib = ?, p_desc = ? WHERE (p_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("p_lib", OleDbType.WChar, 0, "p_lib")
            Me._adapter.UpdateCommand.Parameters.Add("p_desc", OleDbType.WChar, 0, "p_desc")
            ' SourceVersion Original makes the WHERE use the p_id the row was loaded with. Even if
            ' the row's p_id is edited, the update still targets the row that was loaded.
            Me._adapter.UpdateCommand.Parameters.Add("Original_p_id", OleDbType.[Integer], 0, "p_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' An upper bound of 3 gives commands 0 to 3: select, delete, highest id and path
            ' length.
            Me._commandCollection = New OleDbCommand(3) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT p_id, p_lib, p_desc FROM paths", Me.Connection)
            ' This deletes only the paths row; the path's checkpoints in path2tags are removed
            ' only by DeletePid or DeleteByPid.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM paths WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            ' MAX(p_id) is NULL when paths is empty. Otherwise it is the highest id stored, which
            ' is not necessarily the id of the last row inserted.
            Me._commandCollection(2) = New OleDbCommand("SELECT MAX(p_id) FROM paths", Me.Connection)
            ' The statement runs against path2tags, not paths. It returns the path's largest
            ' pt_dtime, or NULL when the path has no checkpoints.
            Me._commandCollection(3) = New OleDbCommand("SELECT MAX(pt_dtime) FROM path2tags WHERE (p_id = ?)", Me.Connection)
            Me._commandCollection(3).Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_paths.pathsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When clearing is turned off, the loaded rows are added to or merged with the rows
            ' already present.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDel(ByVal p_id As Integer) As Integer
            ' The path id fills command 1's single ?.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), p_id)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            ' No values are passed, because command 2 has no parameters.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2))
        End Function

        Public Overridable Overloads Function getPathLength(ByVal p_id As Integer) As Global.System.Nullable(Of Integer)
            ' This gives the same result as path2tagsTableAdapter.getPathLength for the same p_id.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(3), p_id)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Saves just this row. An Added row runs the INSERT and a Modified row runs the
            ' UPDATE.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class tagsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Read-only: the adapter has a mapping but no insert, update or delete command.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Defaults to clearing the table before each Fill.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Creates the adapter and its tags mapping on the first read.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' This adapter's own connection is built from My.Settings.conn on first use.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The single select is built once and kept.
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
            ' Maps the four tags columns one-to-one onto the tags table of ds_paths.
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
            Me._commandCollection = New OleDbCommand(0) {}
            ' Reads every tag with no filter or ordering, so the row order is whatever the
            ' database returns.
            Me._commandCollection(0) = New OleDbCommand("SELECT t_id, t_lib, t_num, t_desc FROM tags", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_paths.tagsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of tag rows loaded.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
