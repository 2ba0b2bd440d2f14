' Table adapters of PrireNo.ds_tags (checkpoints): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_tagsTableAdapters

    Partial Public Class tagsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The adapter, connection and command array are built on first use through their
        ''' properties. All commands in this class share the one connection.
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
            ' t_id is left out of the insert, so the database assigns the key. getLast can read
            ' the highest key once the insert has run.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO tags (t_lib, t_num, t_desc) VALUES (?, ?, ?)", Me.Connection)
            ' OleDb binds "?" placeholders by position, so the parameters must be added in the
            ' same order as the columns they fill.
            Me._adapter.InsertCommand.Parameters.Add("t_lib", OleDbType.WChar, 0, "t_lib")
            Me._adapter.InsertCommand.Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
            Me._adapter.InsertCommand.Parameters.Add("t_desc", OleDbType.WChar, 0, "t_desc")
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE tags SET t_lib = ?, t_num = ?, t_desc = ? WHERE (t_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("t_lib", OleDbType.WChar, 0, "t_lib")
            Me._adapter.UpdateCommand.Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
            Me._adapter.UpdateCommand.Parameters.Add("t_desc", OleDbType.WChar, 0, "t_desc")
            ' The key comes from the row's Original version, so the WHERE clause matches the
            ' database row even if t_id was edited in memory.
            Me._adapter.UpdateCommand.Parameters.Add("Original_t_id", OleDbType.[Integer], 0, "t_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' An upper bound of 4 creates five slots, used in turn by Fill, DoDel, FindTag,
            ' getLast and GetTid.
            Me._commandCollection = New OleDbCommand(4) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT t_id, t_lib, t_num, t_desc FROM tags", Me.Connection)
            ' This delete runs directly against the database, bypassing the DataTable. Rows
            ' already loaded stay in the table until the next Fill.
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM tags WHERE (t_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("t_id", OleDbType.[Integer], 0, "t_id")
            ' A count of zero means no tag has this number. Nothing here enforces uniqueness, so
            ' the count can be above one.
            Me._commandCollection(2) = New OleDbCommand("SELECT COUNT(*) FROM tags WHERE (t_num = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
            ' On an empty tags table, MAX returns NULL rather than a number.
            Me._commandCollection(3) = New OleDbCommand("SELECT MAX(t_id) FROM tags", Me.Connection)
            ' When t_num values repeat, this select matches more than one row. FindTag's count
            ' shows how many.
            Me._commandCollection(4) = New OleDbCommand("SELECT t_id FROM tags WHERE (t_num = ?)", Me.Connection)
            Me._commandCollection(4).Parameters.Add("t_num", OleDbType.WChar, 0, "t_num")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_tags.tagsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDel(ByVal t_id As Integer) As Integer
            ' The id is passed as the value for the delete command's single placeholder.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), t_id)
        End Function

        Public Overridable Overloads Function FindTag(ByVal t_num As String) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2), t_num)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(3))
        End Function

        Public Overridable Overloads Function GetTid(ByVal t_num As String) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(4), t_num)
        End Function

        ''' <summary>
        ''' Added and modified rows go through the insert and update commands, one statement per
        ''' row. No delete command is set on this adapter.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.PrireNo.ds_tags.tagsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace
