' Checks that an OLE DB connection string opens and, if it does not, falls back to a connection
' dialog. Any string that is accepted is stored in the user setting conn_User and also in the
' Options section of config.ini. The settings are then saved, so the next start finds the same
' string in both places.
Imports CRDal
Imports Xtenssions

Public Class AppClass

    Public Shared Function ConnIsOk() As Boolean
        If xValidation.xTestOleDbConnection(My.Settings.conn_User, False, False) Then
            Return True
        Else
            ' When the test fails, the result depends only on the dialog: True if a new string was
            ' accepted, False if it was cancelled.
            Return ChangeConn()
        End If
    End Function

    ''' <summary>
    ''' Takes the given connection (config.ini's) when it opens. Otherwise it shows the connection
    ''' dialog and returns whether a new connection was accepted.
    ''' </summary>
    Public Shared Function ConnIsOk(ByVal cs As String) As Boolean
        If xValidation.xTestOleDbConnection(cs, False, False) Then
            ' Unlike the parameterless overload, a string that opens here is persisted before the
            ' method returns.
            SetConnectionString(cs)
            Return True
        Else
            Return ChangeConn()
        End If
    End Function

    Public Shared Sub SetConnectionString(ByVal cs As String)
        My.Settings.conn_User = cs
        Dim iniFile As New IniFileClass(My.Computer.FileSystem.CombinePath(Application.StartupPath, "config.ini"))
        iniFile.WriteString("Options", "DBConnection", cs)
        My.Settings.Save()
    End Sub

    Public Shared Function ChangeConn() As Boolean
        Dim conn As New frm_connect
        If conn.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The new string is persisted before True is returned, so callers can reconnect right
            ' away.
            SetConnectionString(conn.ConnectionString)
            Return True
        Else
            Return False
        End If
    End Function

    Public Shared Function GetConn() As String
        Return My.Settings.conn
    End Function

End Class
