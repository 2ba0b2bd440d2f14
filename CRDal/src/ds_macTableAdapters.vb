' Table adapters of PrireNo.ds_mac (the records read from the reader): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_macTableAdapters

    Partial Public Class RecordsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built by InitAdapter the first time Adapter is read. Its InsertCommand is its only write
        ''' command, so Update can save only rows that were newly added.
        ''' </summary>
        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill starts True, so each Fill replaces the table's rows unless a caller
        ''' turns it off before filling.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' The adapter, its table mapping and its insert command are created on the first
                ' read and then reused. InitAdapter reads Connection, so the connection is built
                ' before the commands that use it.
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
            ' "Table" is the name a DataAdapter gives the first result set. Mapping it onto
            ' Records, column by column under the same names, lets Fill and Update match result
            ' columns with DataTable columns.
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Records"
            tableMapping.ColumnMappings.Add("r_id", "r_id")
            tableMapping.ColumnMappings.Add("r_idx", "r_idx")
            tableMapping.ColumnMappings.Add("r_dte", "r_dte")
            tableMapping.ColumnMappings.Add("r_tag", "r_tag")
            Me._adapter.TableMappings.Add(tableMapping)
            ' r_id is not sent, so its value is left for the database to supply. OleDb binds the ?
            ' marks by position, so the three parameters below must stay in this order. Each
            ' parameter takes its value from the row column named last in its Add call.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO Records (r_idx, r_dte, r_tag) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("r_idx", OleDbType.[Integer], 0, "r_idx")
            Me._adapter.InsertCommand.Parameters.Add("r_dte", OleDbType.[Date], 0, "r_dte")
            Me._adapter.InsertCommand.Parameters.Add("r_tag", OleDbType.WChar, 0, "r_tag")
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            ' An upper bound of 1 gives two commands: index 0 is Fill's select and index 1 is
            ' FindRow's count. Both use the one connection held in _connection.
            Me._commandCollection = New OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT r_id, r_idx, r_dte, r_tag FROM Records", Me.Connection)
            ' COUNT(*) yields 0, not NULL, when no stored record has this date and tag. The date
            ' is compared for equality, so a value that differs by any part of its time does not
            ' match.
            Me._commandCollection(1) = New OleDbCommand("SELECT COUNT(*) FROM Records WHERE (r_dte = ?) AND (r_tag = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("r_dte", OleDbType.[Date], 0, "r_dte")
            Me._commandCollection(1).Parameters.Add("r_tag", OleDbType.WChar, 0, "r_tag")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_mac.RecordsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False, the loaded rows are added to those already in the
            ' table instead of replacing them.
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function FindRow(ByVal r_dte As Date, ByVal r_tag As String) As Global.System.Nullable(Of Integer)
            ' The values are passed in the order of the command's ? marks: date first, then tag.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(1), r_dte, r_tag)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so that only this row is written. Because only an
            ' InsertCommand is set, the row must be in the Added state.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace
