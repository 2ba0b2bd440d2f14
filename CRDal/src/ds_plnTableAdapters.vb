' Table adapters of PrireNo.ds_pln (planning): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_plnTableAdapters

    Partial Public Class dtsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Read-only: only a table mapping is set, and the columns it maps come from the computed
        ''' query in command 0.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill defaults to True, so each Fill rebuilds the day-type list.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Builds the adapter and its mapping on first access.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection is created from My.Settings.conn on first use and held for
                ' command 0.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' Command 0 is built once and reused by every Fill.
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
            ' Only dt_id, dt_lib, dt_desc and dt_color are mapped. The computed columns dt_start,
            ' dt_end, dt_nb_h, dt_nb_i and dt_ilib are not listed here.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dts"
            tableMapping.ColumnMappings.Add("dt_id", "dt_id")
            tableMapping.ColumnMappings.Add("dt_lib", "dt_lib")
            tableMapping.ColumnMappings.Add("dt_desc", "dt_desc")
            tableMapping.ColumnMappings.Add("dt_color", "dt_color")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' A one-element array: the day-type query is the only command.
            Me._commandCollection = New OleDbCommand(0) {}
            ' A day type's itineraries: the first start and the last checkpoint's due time (minutes from
            ' midnight), the hours between them, how many itineraries and the first one's name.
            Me._commandCollection(0) = New OleDbCommand("SELECT dt_id, dt_lib, dt_desc, dt_color, dt_start, dt_end, (dt_end - dt_start) / 60 AS dt_nb_h, dt_nb_i, dt_ilib FROM " &
                "(SELECT dt_id, dt_libelle AS dt_lib, dt_desc, dt_color, (SELECT MIN(i_start) FROM dt2itinerary WHERE dt2itinerary.dt_id = daytype.dt_id) AS dt_start, " &
                "(SELECT MAX(dt2itinerary.i_start + it2paths.p_start + path2tags.pt_dtime) FROM (dt2itinerary INNER JOIN it2paths ON dt2itinerary.i_id = it2paths.i_id) " &
                "INNER JOIN path2tags ON it2paths.p_id = path2tags.p_id WHERE dt2itinerary.dt_id = daytype.dt_id) AS dt_end, " &
                "(SELECT COUNT(*) FROM dt2itinerary WHERE dt2itinerary.dt_id = daytype.dt_id) AS dt_nb_i, (SELECT MIN(itinerary.i_lib) FROM dt2itinerary " &
                "INNER JOIN itinerary ON dt2itinerary.i_id = itinerary.i_id WHERE dt2itinerary.dt_id = daytype.dt_id) AS dt_ilib FROM daytype) AS d", Me.Connection)
        End Sub

        ''' <summary>
        ''' The wrapping derived table lets the outer SELECT use the aliases dt_start and dt_end,
        ''' which cannot be reused inside the SELECT list that defines them. For example, with
        ''' dt_start 360 and dt_end 840, dt_nb_h is (840 − 360) / 60 = 8. For a day type with no
        ''' itineraries, dt_nb_i is 0 and dt_start, dt_end and dt_nb_h are NULL. dt_end is the
        ''' largest i_start + p_start + pt_dtime: for instance, 480 + 30 + 45 = 555. dt_ilib is the
        ''' lowest name in sort order, not the name of the earliest itinerary.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_pln.dtsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of day-type rows loaded.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class plsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds an InsertCommand only, so Update can save new planning rows but cannot change or
        ''' remove existing ones.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Clearing is on by default, so Fill replaces the loaded plan rows.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Builds the mapping and insert command on first access.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection is created once from My.Settings.conn and shared by the insert
                ' and the select.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The single select of pls is built on first use.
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
            tableMapping.DataSetTable = "pls"
            tableMapping.ColumnMappings.Add("pl_id", "pl_id")
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("dt_id", "dt_id")
            tableMapping.ColumnMappings.Add("pl_date", "pl_date")
            Me._adapter.TableMappings.Add(tableMapping)
            ' pl_id is not sent and is left for the database to supply. The parameters follow the
            ' ? order e_id, dt_id, pl_date, and each reads its value from the row column of the
            ' same name.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO pls (e_id, dt_id, pl_date) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("e_id", OleDbType.[Integer], 0, "e_id")
            Me._adapter.InsertCommand.Parameters.Add("dt_id", OleDbType.[Integer], 0, "dt_id")
            Me._adapter.InsertCommand.Parameters.Add("pl_date", OleDbType.[Date], 0, "pl_date")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT pl_id, e_id, dt_id, pl_date FROM pls", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_pln.plsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' If clearing is turned off, rows are added to or merged with those already in the
            ' table.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataTable As Global.PrireNo.ds_pln.plsDataTable) As Integer
            ' Sends every pending change in the table. Because only an INSERT is defined, the
            ' pending changes must be Added rows.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class rlxTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Read-only: the adapter has a mapping and no write commands.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill starts True, so Fill always reloads all rlx rows.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Creates the adapter and the rlx mapping on the first read.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' This adapter has its own connection, built from My.Settings.conn when first
                ' needed.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The one select is created once.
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
            ' The six columns are mapped under their own names onto the rlx table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "rlx"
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
            ' Reads every rlx row with no filter or order.
            Me._commandCollection(0) = New OleDbCommand("SELECT rl_id, e_id, t_id, t_num, r_dte, r_type FROM rlx", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_pln.rlxDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns how many rlx rows were loaded.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class empsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Read-only: the adapter has only a mapping for the emps table.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Defaults to clearing the employee table before each Fill.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' The adapter and its mapping are built on first access.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection comes from My.Settings.conn and is created once.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The employee select is built on first use and reused.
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
            ' All six emps columns keep their names in the data set.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "emps"
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("e_mat", "e_mat")
            tableMapping.ColumnMappings.Add("e_lname", "e_lname")
            tableMapping.ColumnMappings.Add("e_fname", "e_fname")
            tableMapping.ColumnMappings.Add("e_activ", "e_activ")
            tableMapping.ColumnMappings.Add("e_tag", "e_tag")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' Loads every employee with no filter; e_activ is read but not used to filter.
            Me._commandCollection(0) = New OleDbCommand("SELECT e_id, e_mat, e_lname, e_fname, e_activ, e_tag FROM emps", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_pln.empsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the employee row count loaded.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class tags1TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Read-only: this adapter has a mapping and no write commands.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill is True by default, so Fill reloads all tags.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' The mapping is created on the first read of Adapter.
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection is built from My.Settings.conn on first use.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
        End Property

        Friend ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The single select is built once.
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
            ' Maps the database's tags columns onto the data set table tags1.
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
            ' This is the same select as tagsTableAdapter's command 0, but it fills ds_pln's tags1
            ' table instead of ds_paths' tags table.
            Me._commandCollection(0) = New OleDbCommand("SELECT t_id, t_lib, t_num, t_desc FROM tags", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_pln.tags1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of tag rows loaded into tags1.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
