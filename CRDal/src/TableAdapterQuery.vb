' The scalar and non-query calls of the table adapters, as the generated adapters make them: the
' values go to the command's ? parameters in order, and a closed connection is opened for the
' call only. Compiled into CRDal and, as a linked file, into TaltaTix (ds_su's adapters).
Imports System.Data.OleDb

Friend Module TableAdapterQuery

    Private Function Run(Of T)(ByVal command As OleDbCommand, ByVal values() As Object, ByVal execute As Func(Of T)) As T
        For i = 0 To values.Length - 1
            command.Parameters(i).Value = If(values(i), DBNull.Value)
        Next
        Dim previousConnectionState As ConnectionState = command.Connection.State
        If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then command.Connection.Open()
        Try
            Return execute()
        Finally
            If (previousConnectionState = ConnectionState.Closed) Then command.Connection.Close()
        End Try
    End Function

    Public Function Scalar(ByVal command As OleDbCommand, ByVal ParamArray values() As Object) As Global.System.Nullable(Of Integer)
        Dim returnValue As Object = Run(command, values, AddressOf command.ExecuteScalar)
        If ((returnValue Is Nothing) OrElse (returnValue Is DBNull.Value)) Then Return Nothing
        Return CInt(returnValue)
    End Function

    Public Function NonQuery(ByVal command As OleDbCommand, ByVal ParamArray values() As Object) As Integer
        Return Run(command, values, AddressOf command.ExecuteNonQuery)
    End Function

End Module
