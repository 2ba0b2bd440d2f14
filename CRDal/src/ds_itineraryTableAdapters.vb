' Table adapters of PrireNo.ds_itinerary (itineraries and their paths): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_itineraryTableAdapters

    Partial Public Class it2paths1TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Only SelectCommand is ever set on this adapter, by FillByIid, so the joined rows are
        ''' read-only here.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' A single slot holds the joined query and its one positional parameter.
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
        ''' The it2paths1 DataTable gets ip_id, i_id, p_id and p_start from it2paths and p_lib and
        ''' p_desc from paths. The mapping matches them by the unqualified names the SELECT returns.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "it2paths1"
            tableMapping.ColumnMappings.Add("ip_id", "ip_id")
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("p_start", "p_start")
            tableMapping.ColumnMappings.Add("p_lib", "p_lib")
            tableMapping.ColumnMappings.Add("p_desc", "p_desc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' The INNER JOIN drops any it2paths row whose p_id has no match in paths, so this can
            ' return fewer rows than Count_p_id reports for the same itinerary. Rows come back
            ' ordered by p_start.
            Me._commandCollection(0) = New OleDbCommand("SELECT it2paths.ip_id, it2paths.i_id, it2paths.p_id, it2paths.p_start, paths.p_lib, paths.p_desc FROM it2paths INNER JOIN paths ON it2paths.p_id = paths.p_id WHERE (it2paths.i_id = ?) ORDER BY it2paths.p_start", Me.Connection)
            ' The value is written per call by FillByIid; the source column name matters only to
            ' DataAdapter.Update, which never uses this command.
            Me._commandCollection(0).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
        End Sub

        ''' <summary>
        ''' Writes i_id into parameter 0 before Fill, and the reused command keeps that value until
        ''' the next call. Example: FillByIid(t, 7) with ClearBeforeFill True leaves t holding only
        ''' itinerary 7's paths, lowest p_start first.
        ''' </summary>
        Public Overridable Overloads Function FillByIid(ByVal dataTable As Global.PrireNo.ds_itinerary.it2paths1DataTable, ByVal i_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = i_id
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class it2pathsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Only an InsertCommand is set, so Update can add link rows but cannot change or remove
        ''' them; the slot commands below do that.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Eight commands; each public method names its slot, so their order is tied to those
        ''' methods.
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
        ''' Maps the four it2paths columns. This class has no Fill; the joined view is loaded by
        ''' it2paths1TableAdapter.FillByIid.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "it2paths"
            tableMapping.ColumnMappings.Add("ip_id", "ip_id")
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("p_start", "p_start")
            Me._adapter.TableMappings.Add(tableMapping)
            ' ip_id is left for the database to supply; the three integers must be added in
            ' placeholder order i_id, p_id, p_start.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO it2paths (i_id, p_id, p_start) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._adapter.InsertCommand.Parameters.Add("p_id", OleDbType.[Integer], 0, "p_id")
            Me._adapter.InsertCommand.Parameters.Add("p_start", OleDbType.[Integer], 0, "p_start")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 7 gives eight slots, 0 to 7.
            Me._commandCollection = New OleDbCommand(7) {}
            ' COUNT(p_id) skips rows whose p_id is null, unlike the COUNT(*) in slot 3.
            Me._commandCollection(0) = New OleDbCommand("SELECT COUNT(p_id) FROM it2paths WHERE (i_id = ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM it2paths WHERE (ip_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("ip_id", OleDbType.[Integer], 0, "ip_id")
            Me._commandCollection(2) = New OleDbCommand("DELETE FROM it2paths WHERE (i_id = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            ' Two positional parameters, i_id then p_start, match the WHERE order; FindPstart
            ' passes its arguments in that order.
            Me._commandCollection(3) = New OleDbCommand("SELECT COUNT(*) FROM it2paths WHERE (i_id = ?) AND (p_start = ?)", Me.Connection)
            Me._commandCollection(3).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._commandCollection(3).Parameters.Add("p_start", OleDbType.[Integer], 0, "p_start")
            ' MAX is limited to one itinerary, so the result is that itinerary's highest link id,
            ' not the table's.
            Me._commandCollection(4) = New OleDbCommand("SELECT MAX(ip_id) FROM it2paths WHERE (i_id = ?)", Me.Connection)
            Me._commandCollection(4).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._commandCollection(5) = New OleDbCommand("SELECT MAX(p_start) FROM it2paths WHERE (i_id = ?)", Me.Connection)
            Me._commandCollection(5).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._commandCollection(6) = New OleDbCommand("SELECT p_id FROM it2paths WHERE (ip_id = ?)", Me.Connection)
            Me._commandCollection(6).Parameters.Add("ip_id", OleDbType.[Integer], 0, "ip_id")
            ' Both i_id and ip_id must match, so an ip_id that belongs to another itinerary
            ' changes nothing. Parameters follow the placeholder order: new p_start first, then
            ' the two keys.
            Me._commandCollection(7) = New OleDbCommand("UPDATE it2paths SET p_start = ? WHERE (i_id = ?) AND (ip_id = ?)", Me.Connection)
            Me._commandCollection(7).Parameters.Add("p_start", OleDbType.[Integer], 0, "p_start")
            Me._commandCollection(7).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            Me._commandCollection(7).Parameters.Add("ip_id", OleDbType.[Integer], 0, "ip_id")
        End Sub

        ''' <summary>
        ''' Counts the itinerary's link rows that have a non-null p_id; the value comes from
        ''' TableAdapterQuery.Scalar.
        ''' </summary>
        Public Overridable Overloads Function Count_p_id(ByVal i_id As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(0), i_id)
        End Function

        ''' <summary>
        ''' Removes one link by its own key while the other links keep their p_start values.
        ''' Example: positions 1, 2 and 3 with 2 removed leave 1 and 3.
        ''' </summary>
        Public Overridable Overloads Function DeleteIT2Pid(ByVal ip_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), ip_id)
        End Function

        ''' <summary>
        ''' Removes every link of the itinerary in one statement but leaves the itinerary row
        ''' itself, which itineraryTableAdapter.DoDel deletes.
        ''' </summary>
        Public Overridable Overloads Function DoDelIid(ByVal i_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(2), i_id)
        End Function

        ''' <summary>
        ''' Counts links of itinerary i_id at position p_start: 0 means the position is free, and
        ''' more than 1 means duplicates exist, since the insert does not check for them.
        ''' </summary>
        Public Overridable Overloads Function FindPstart(ByVal i_id As Integer, ByVal p_start As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(3), i_id, p_start)
        End Function

        ''' <summary>
        ''' Highest ip_id within one itinerary; for example, links 12, 15 and 31 of itinerary 7 give
        ''' 31.
        ''' </summary>
        Public Overridable Overloads Function getLastIT2Pid(ByVal i_id As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(4), i_id)
        End Function

        ''' <summary>
        ''' Highest position used, not the number of rows: positions 1, 2 and 4 give 4, although
        ''' there are three links.
        ''' </summary>
        Public Overridable Overloads Function getLastPstart(ByVal i_id As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(5), i_id)
        End Function

        ''' <summary>
        ''' Reads the p_id of the link row ip_id through slot 6.
        ''' </summary>
        Public Overridable Overloads Function getPathId(ByVal ip_id As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(6), ip_id)
        End Function

        ''' <summary>
        ''' Arguments are passed in placeholder order. Example: UpdatePstart(2, 7, 31) moves link 31
        ''' to position 2 only if it belongs to itinerary 7. A link already at 2 keeps that
        ''' position, so FindPstart shows whether the move would create a duplicate.
        ''' </summary>
        Public Overridable Overloads Function UpdatePstart(ByVal p_start As Integer, ByVal i_id As Integer, ByVal ip_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(7), p_start, i_id, ip_id)
        End Function

        ''' <summary>
        ''' Only Added rows can be sent, running the single InsertCommand; a Modified or Deleted row
        ''' makes DataAdapter.Update throw, since no update or delete command is set.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class itineraryTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds the insert and update commands for itinerary; Fill sets its SelectCommand.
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

        ''' <summary>
        ''' Maps the three itinerary columns. No DeleteCommand is set, so removal goes through
        ''' DoDel.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "itinerary"
            tableMapping.ColumnMappings.Add("i_id", "i_id")
            tableMapping.ColumnMappings.Add("i_lib", "i_lib")
            tableMapping.ColumnMappings.Add("i_desc", "i_desc")
            Me._adapter.TableMappings.Add(tableMapping)
            ' i_id is left out, so the database supplies it; parameters follow the placeholder
            ' order i_lib, i_desc.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO itinerary (i_lib, i_desc) VALUES (?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("i_lib", OleDbType.WChar, 0, "i_lib")
            Me._adapter.InsertCommand.Parameters.Add("i_desc", OleDbType.WChar, 0, "i_desc")
            ' The Original-version key comes last, so the WHERE clause finds the row by its id as
            ' loaded.
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE itinerary SET i_lib = ?, i_desc = ? WHERE (i_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("i_lib", OleDbType.WChar, 0, "i_lib")
            Me._adapter.UpdateCommand.Parameters.Add("i_desc", OleDbType.WChar, 0, "i_desc")
            Me._adapter.UpdateCommand.Parameters.Add("Original_i_id", OleDbType.[Integer], 0, "i_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 2 gives three slots.
            Me._commandCollection = New OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT i_id, i_lib, i_desc FROM itinerary", Me.Connection)
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM itinerary WHERE (i_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("i_id", OleDbType.[Integer], 0, "i_id")
            ' MAX over all itineraries, whether or not they have links in it2paths.
            Me._commandCollection(2) = New OleDbCommand("SELECT MAX(i_id) FROM itinerary", Me.Connection)
        End Sub

        ''' <summary>
        ''' Loads every itinerary with no ORDER BY and returns the number of rows loaded.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_itinerary.itineraryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Deletes only the itinerary row and leaves its it2paths links in place;
        ''' it2pathsTableAdapter.DoDelIid removes those.
        ''' </summary>
        Public Overridable Overloads Function DoDel(ByVal i_id As Integer) As Integer
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), i_id)
        End Function

        ''' <summary>
        ''' Returns MAX(i_id) through TableAdapterQuery.Scalar. Since the insert leaves i_id to the
        ''' database, this is the highest key assigned among rows still present.
        ''' </summary>
        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2))
        End Function

        ''' <summary>
        ''' For one row, Added runs the insert, Modified runs the update and Unchanged runs nothing;
        ''' a Deleted row throws, as no DeleteCommand is set.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class pathsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds only a mapping and one SELECT, with no write commands.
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

        ''' <summary>
        ''' Mapping only, and the class has no Update, so it cannot write paths rows back.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "paths"
            tableMapping.ColumnMappings.Add("p_id", "p_id")
            tableMapping.ColumnMappings.Add("p_lib", "p_lib")
            tableMapping.ColumnMappings.Add("p_desc", "p_desc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' A single slot.
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT p_id, p_lib, p_desc FROM paths", Me.Connection)
        End Sub

        ''' <summary>
        ''' Loads the whole paths table with no ORDER BY; the same p_lib and p_desc values also
        ''' reach it2paths1 through its join.
        ''' </summary>
        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_itinerary.pathsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
