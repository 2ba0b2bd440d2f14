' MacOper.exe's start. TaltaTix starts it with one job: -downchks (download the reader into the
' database and temp\rlx.xml), -delchks (empty the reader), -sync (set the reader's clock) or -last
' (print the newest record's tag number). The database and the port are the ones TaltaTix wrote
' into AppConfig.xml beside it (AppModule.SaveXSettings).
Module Program
    Sub Main(ByVal args() As String)
        Dim cfg As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "AppConfig.xml")
        If My.Computer.FileSystem.FileExists(cfg) Then
            Dim xds As New ExpSettings.XSDataSet
            xds.ReadXml(cfg)
            For Each dr In xds.DtParams
                My.Settings.Conn_User = dr.DbConn
                If Not dr.IsPortNull Then My.Settings.port = dr.Port
            Next
        End If
        Dim comm As New cpn_comm
        Select Case If(args.Length > 0, args(0), "")
            Case "-downchks"
                If comm.CollectData() <> "" Then comm.UpdateData()
            Case "-delchks"
                Console.WriteLine(comm.DeleteRec())
            Case "-sync"
                Console.WriteLine(If(cpn_comm.SyncTime(), " Machine synchronisée ", " Synchronisation échouée"))
            Case "-last"
                Console.WriteLine(comm.getLast())
        End Select
    End Sub
End Module
