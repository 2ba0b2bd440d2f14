' Table adapters of PrireNo.ds_emps (departments and employees): the Visual Studio form, with the members the program calls.
' They read and write the program's database (My.Settings.conn) through OleDb.
Imports System.Data.OleDb

Namespace ds_empsTableAdapters

    Partial Public Class depsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Index 0 reads all departments, 1 deletes one by d_id, and 2 reads the highest d_id.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' Fill empties the table first unless a caller sets this to False.
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Created on first use. InitAdapter builds the connection through Me.Connection if
                ' it is still missing.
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
            tableMapping.DataSetTable = "deps"
            tableMapping.ColumnMappings.Add("d_id", "d_id")
            ' infoTableAdapter presents d_pid as the parent link of a department.
            tableMapping.ColumnMappings.Add("d_pid", "d_pid")
            tableMapping.ColumnMappings.Add("d_code", "d_code")
            tableMapping.ColumnMappings.Add("d_lib", "d_lib")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The markers are positional, so d_pid, d_code and d_lib must stay in the same order
            ' in the statement and in the parameters. d_id is not sent.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO deps (d_pid, d_code, d_lib) VALUES (?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("d_pid", OleDbType.[Integer], 0, "d_pid")
            Me._adapter.InsertCommand.Parameters.Add("d_code", OleDbType.WChar, 0, "d_code")
            Me._adapter.InsertCommand.Parameters.Add("d_lib", OleDbType.WChar, 0, "d_lib")
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE deps SET d_pid = ?, d_code = ?, d_lib = ? WHERE (d_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("d_pid", OleDbType.[Integer], 0, "d_pid")
            Me._adapter.UpdateCommand.Parameters.Add("d_code", OleDbType.WChar, 0, "d_code")
            Me._adapter.UpdateCommand.Parameters.Add("d_lib", OleDbType.WChar, 0, "d_lib")
            ' The key is taken from the Original version, so a row whose d_id was edited still
            ' targets the stored record.
            Me._adapter.UpdateCommand.Parameters.Add("Original_d_id", OleDbType.[Integer], 0, "d_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT d_id, d_pid, d_code, d_lib FROM deps", Me.Connection)
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM deps WHERE (d_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("d_id", OleDbType.[Integer], 0, "d_id")
            ' Gives Nothing through Scalar on an empty table.
            Me._commandCollection(2) = New OleDbCommand("SELECT MAX(d_id) FROM deps", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_emps.depsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDelete(ByVal d_id As Integer) As Integer
            ' The statement removes only the deps record. Returns 1 when it existed and 0
            ' otherwise.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), d_id)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2))
        End Function

        Public Overridable Overloads Function Update(ByVal dataTable As Global.PrireNo.ds_emps.depsDataTable) As Integer
            ' Unlike the other adapters, this takes the whole table: every Added and Modified row
            ' is written in one call and the total count is returned. A Deleted row makes it
            ' throw, as there is no DeleteCommand, and rows handled before that row stay written.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class empsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Eight queries by index: 0 all employees, 1 delete by e_id, 2 e_mat lookup, 3 count by
        ''' tag, 4 department of an employee, 5 employee by tag, 6 highest e_id, and 7 count by
        ''' e_mat.
        ''' </summary>
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' Fill clears the table first unless a caller sets this to False.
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
            tableMapping.DataSetTable = "emps"
            tableMapping.ColumnMappings.Add("e_id", "e_id")
            tableMapping.ColumnMappings.Add("d_id", "d_id")
            tableMapping.ColumnMappings.Add("e_mat", "e_mat")
            tableMapping.ColumnMappings.Add("e_lname", "e_lname")
            tableMapping.ColumnMappings.Add("e_fname", "e_fname")
            tableMapping.ColumnMappings.Add("e_activ", "e_activ")
            tableMapping.ColumnMappings.Add("e_tag", "e_tag")
            tableMapping.ColumnMappings.Add("e_photo", "e_photo")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Seven markers take seven parameters, in the column order of the statement. e_id is
            ' not sent, and e_photo is bound as LongVarBinary.
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO emps (d_id, e_mat, e_lname, e_fname, e_activ, e_tag, e_photo) VALUES (?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add("d_id", OleDbType.[Integer], 0, "d_id")
            Me._adapter.InsertCommand.Parameters.Add("e_mat", OleDbType.[Integer], 0, "e_mat")
            Me._adapter.InsertCommand.Parameters.Add("e_lname", OleDbType.WChar, 0, "e_lname")
            Me._adapter.InsertCommand.Parameters.Add("e_fname", OleDbType.WChar, 0, "e_fname")
            Me._adapter.InsertCommand.Parameters.Add("e_activ", OleDbType.[Integer], 0, "e_activ")
            Me._adapter.InsertCommand.Parameters.Add("e_tag", OleDbType.WChar, 0, "e_tag")
            Me._adapter.InsertCommand.Parameters.Add("e_photo", OleDbType.LongVarBinary, 0, "e_photo")
            ' The e_id in the WHERE is the eighth parameter and comes from the row's Original
            ' version, so an edited e_id still updates the stored record. Every other column, the
            ' photo included, is rewritten on each update.
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE emps SET d_id = ?, e_mat = ?, e_lname = ?, e_fname = ?, e_activ = ?, e_tag = ?, e_photo = ? WHERE (e_id = ?)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add("d_id", OleDbType.[Integer], 0, "d_id")
            Me._adapter.UpdateCommand.Parameters.Add("e_mat", OleDbType.[Integer], 0, "e_mat")
            Me._adapter.UpdateCommand.Parameters.Add("e_lname", OleDbType.WChar, 0, "e_lname")
            Me._adapter.UpdateCommand.Parameters.Add("e_fname", OleDbType.WChar, 0, "e_fname")
            Me._adapter.UpdateCommand.Parameters.Add("e_activ", OleDbType.[Integer], 0, "e_activ")
            Me._adapter.UpdateCommand.Parameters.Add("e_tag", OleDbType.WChar, 0, "e_tag")
            Me._adapter.UpdateCommand.Parameters.Add("e_photo", OleDbType.LongVarBinary, 0, "e_photo")
            Me._adapter.UpdateCommand.Parameters.Add("Original_e_id", OleDbType.[Integer], 0, "e_id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(7) {}
            Me._commandCollection(0) = New OleDbCommand("SELECT e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag, e_photo FROM emps", Me.Connection)
            Me._commandCollection(1) = New OleDbCommand("DELETE FROM emps WHERE (e_id = ?)", Me.Connection)
            Me._commandCollection(1).Parameters.Add("e_id", OleDbType.[Integer], 0, "e_id")
            ' Returns e_mat itself when it is found. EditEmat(1234) gives 1234 if an employee has
            ' that number, and Nothing if none does.
            Me._commandCollection(2) = New OleDbCommand("SELECT e_mat FROM emps WHERE (e_mat = ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("e_mat", OleDbType.[Integer], 0, "e_mat")
            ' COUNT gives 0 when no employee carries the tag. A Nothing tag is bound as DBNull,
            ' and e_tag = NULL matches no row, so it also counts 0.
            Me._commandCollection(3) = New OleDbCommand("SELECT COUNT(*) FROM emps WHERE (e_tag = ?)", Me.Connection)
            Me._commandCollection(3).Parameters.Add("e_tag", OleDbType.WChar, 0, "e_tag")
            ' Read by GetDID. It gives Nothing both when no employee has the e_id and when the
            ' employee's d_id is NULL.
            Me._commandCollection(4) = New OleDbCommand("SELECT d_id FROM emps WHERE (e_id = ?)", Me.Connection)
            Me._commandCollection(4).Parameters.Add("e_id", OleDbType.[Integer], 0, "e_id")
            ' If several employees share the tag, ExecuteScalar returns the e_id of the first row
            ' the database sends. No ORDER BY fixes which row that is.
            Me._commandCollection(5) = New OleDbCommand("SELECT e_id FROM emps WHERE (e_tag = ?)", Me.Connection)
            Me._commandCollection(5).Parameters.Add("e_tag", OleDbType.WChar, 0, "e_tag")
            ' Nothing on an empty table, otherwise the largest e_id.
            Me._commandCollection(6) = New OleDbCommand("SELECT MAX(e_id) FROM emps", Me.Connection)
            Me._commandCollection(7) = New OleDbCommand("SELECT COUNT(*) FROM emps WHERE (e_mat = ?)", Me.Connection)
            Me._commandCollection(7).Parameters.Add("e_mat", OleDbType.[Integer], 0, "e_mat")
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_emps.empsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function DoDel(ByVal e_id As Integer) As Integer
            ' Returns the number of records deleted, 0 for an unknown e_id.
            Return TableAdapterQuery.NonQuery(Me.CommandCollection(1), e_id)
        End Function

        Public Overridable Overloads Function EditEmat(ByVal e_mat As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(2), e_mat)
        End Function

        Public Overridable Overloads Function FindEmps(ByVal e_tag As String) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(3), e_tag)
        End Function

        Public Overridable Overloads Function GetDID(ByVal e_id As Integer) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(4), e_id)
        End Function

        Public Overridable Overloads Function GetEid(ByVal e_tag As String) As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(5), e_tag)
        End Function

        Public Overridable Overloads Function getLast() As Global.System.Nullable(Of Integer)
            Return TableAdapterQuery.Scalar(Me.CommandCollection(6))
        End Function

        Public Overridable Overloads Function IsUnique(ByVal e_mat As Integer) As Global.System.Nullable(Of Integer)
            ' IsUnique returns a count, not a flag: 0 means the number is unused, and 1 or more
            ' means it is taken.
            Return TableAdapterQuery.Scalar(Me.CommandCollection(7), e_mat)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row's state picks the command: Added runs the INSERT, Modified runs the
            ' UPDATE, and Deleted throws for want of a DeleteCommand.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

    Partial Public Class infoTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        ''' <summary>
        ''' One command only, the union query below.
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
            ' Read-only: this mapping and one select are all the adapter has.
            tableMapping.DataSetTable = "info"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("pid", "pid")
            tableMapping.ColumnMappings.Add("lib", "lib")
            tableMapping.ColumnMappings.Add("img", "img")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection(My.Settings.conn)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            ' Departments and employees become one list keyed by text, and the 'd' and 'e'
            ' prefixes keep their ids from colliding. Department 3 is "d3", and employee 12 of
            ' department 3 is "e12" with pid "d3". img is 0 for departments and 1 for employees,
            ' and an employee's lib is the first name, a space, then the last name.
            Me._commandCollection(0) = New OleDbCommand("SELECT 'd' & d_id AS id, 'd' & d_pid AS pid, d_lib AS lib, 0 AS img FROM deps UNION ALL SELECT 'e' & e_id, 'd' & d_id, e_fname & ' ' & e_lname, 1 FROM emps", Me.Connection)
        End Sub

        Public Overridable Overloads Function Fill(ByVal dataTable As Global.PrireNo.ds_emps.infoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of rows loaded, which is the departments plus the employees.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
