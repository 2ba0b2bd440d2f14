''' <summary>
''' Writes a records table to temp\rlx.xml under the application's startup folder, or deletes that
''' file when the table has no rows. DoCollect reads records through ReaderWarper and passes an
''' rlxDataTable to SaveRlx. DoSyncTime reports whether ReaderWarper.SyncTime differs from Nothing.
''' </summary>
Public Class Down_Splash


    Private _CalcThread As System.Threading.Thread

    Public Sub DoRunCollect()
        _CalcThread.Start()
    End Sub

    Public Function DoSyncTime() As Boolean
        If ReaderWarper.SyncTime <> Nothing Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub DoCollect()

        Dim _macreader As New ReaderWarper
        Dim _recs As Dictionary(Of String, Date) = _macreader.GetRecords2(False, False, False, True, True, True)

        Dim dt As New PrireNo.ds_recs.rlxDataTable
        If _recs.Count > 0 Then
            For i As Integer = 0 To _recs.Count - 1

            Next
        End If
        SaveRlx(dt)
    End Sub
    Public Sub SaveRlx(ByVal dtc As PrireNo.ds_recs.rlxDataTable)

        Dim strPath As String
        If dtc.Count > 0 Then
            Dim ds As New DataSet
            Dim dta As New PrireNo.ds_recs.rlxDataTable
            ' A DataTable can belong to only one DataSet, so copying the rows into a fresh table
            ' lets the caller's table be saved even if it already has one.
            dta.Merge(dtc)
            ds.Tables.Add(dta)
            strPath = My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp")
            ' WriteXml does not create folders, so the temp directory is created first when it is
            ' missing.
            If My.Computer.FileSystem.DirectoryExists(strPath) = False Then
                My.Computer.FileSystem.CreateDirectory(strPath)
            End If
            ' WriteSchema stores the column definitions with the rows, so the file can be read
            ' back into a typed table.
            ds.WriteXml(My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp\rlx.xml"), XmlWriteMode.WriteSchema)
            Console.WriteLine("done")
        Else
            Dim strTempRlxFile As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp\rlx.xml")
            If My.Computer.FileSystem.FileExists(strTempRlxFile) Then
                My.Computer.FileSystem.DeleteFile(strTempRlxFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)

            End If
        End If
    End Sub

End Class
