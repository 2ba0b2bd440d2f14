Imports System.IO
Imports Xunit

''' <summary>The reader jobs: MacOper.exe as the main window starts it, against a reader (the
''' device stand-in's state file) holding two records and a copy of the shipped database.</summary>
<Collection("The program's settings")>
Public Class ReaderTests
    Implements IDisposable

    Private ReadOnly _bin As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own folder.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "reader_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The reader library finds this file through the DLLK500_STATE variable, set below and for
    ''' each MacOper run.
    ''' </summary>
    Private ReadOnly _state As String = Path.Combine(_dir, "dllk500.state")
    Private ReadOnly _db As String = Path.Combine(_dir, "db.mdb")

    Public Sub New()
        Directory.CreateDirectory(_dir)
        File.Copy(Path.Combine(_bin, "db.mdb"), _db)
        ' A machine line and two records on the same day, at 14:07 and 14:20, the newest last.
        File.WriteAllText(_state, "machine 01" & vbLf & "record 24-03-05 14:07 0000A1B2C3" & vbLf & "record 24-03-05 14:20 0000000102" & vbLf)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
        Global.My.MySettings.Default.port = "/dev/ttyS0"
        ' AppConfig.xml as AppModule.SaveXSettings writes it before the main window starts MacOper.exe.
        Dim xds As New ExpSettings.XSDataSet
        ' One parameters row carrying the connection, skin and port the tests set.
        Dim dr = xds.DtParams.NewDtParamsRow
        dr.DbConn = Global.My.MySettings.Default.Conn_User
        dr.PrgSkin = "Black"
        dr.Port = Global.My.MySettings.Default.port
        xds.DtParams.AddDtParamsRow(dr)
        ' MacOper run in-process reads it from the runner's folder.
        For Each folder In {_bin, Application.StartupPath}
            xds.WriteXml(Path.Combine(folder, "AppConfig.xml"), XmlWriteMode.WriteSchema)
        Next
        ' Set for this process too, for the tests that run reader code in-process.
        Environment.SetEnvironmentVariable("DLLK500_STATE", _state)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each folder In {_bin, Application.StartupPath}
            File.Delete(Path.Combine(folder, "AppConfig.xml"))
        Next
        ' Downloads leave a temp folder in the output folder; it is removed with the rest.
        If Directory.Exists(Path.Combine(_bin, "temp")) Then Directory.Delete(Path.Combine(_bin, "temp"), True)
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>Runs MacOper.exe with one job, as the main window does, and returns what it printed.</summary>
    Private Function MacOper(ByVal job As String) As String
        ' The path is quoted so a folder with spaces stays one argument; the output is redirected
        ' so it can be returned.
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(_bin, "MacOper.exe") & """ " & job) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        psi.EnvironmentVariables("DLLK500_STATE") = _state
        ' Lets Mono match file paths regardless of case and separator.
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(psi)
            ' Waits at most 60 seconds; a hung process is killed before the assertion fails the
            ' test.
            Dim ended = p.WaitForExit(60000)
            If Not ended Then p.Kill()
            Assert.True(ended)
            ' Read after exit and trimmed, so a job's single word compares exactly.
            Return p.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    Private Function Rlx() As PrireNo.ds_recs.rlxDataTable
        Dim dt As New PrireNo.ds_recs.rlxDataTable
        ' Fills a fresh table straight from the database each time, showing what the jobs stored.
        Call New CRDal.ds_recsTableAdapters.rlxTableAdapter().Fill(dt)
        Return dt
    End Function

    <Fact>
    Public Sub Download_puts_the_records_into_the_database_and_temp_rlx_xml_once()
        Assert.Equal("done", MacOper("-downchks"))
        ' The second download of the same records still prints done, yet the table holds each
        ' record once.
        Assert.Equal("done", MacOper("-downchks"))
        Assert.Equal({"10597059 2024-03-05 14:07", "258 2024-03-05 14:20"}, Rlx().Select(Function(r) r.t_num & " " & r.r_dte.ToString("yyyy-MM-dd HH:mm")))
        ' Read back as the main window reads it.
        Dim ds As New DataSet
        ds.ReadXml(Path.Combine(_bin, "temp", "rlx.xml"), XmlReadMode.Auto)
        Dim rlxtb As New PrireNo.ds_recs.rlxDataTable
        rlxtb.Merge(ds.Tables(0))
        ' The file read back holds the two records in the reader's order.
        Assert.Equal({"10597059", "258"}, rlxtb.Select(Function(r) r.t_num))
    End Sub

    <Fact>
    Public Sub An_empty_readers_download_ends_and_leaves_no_records_to_show()
        MacOper("-downchks")
        ' The reader now holds only its machine line.
        File.WriteAllText(_state, "machine 01" & vbLf)
        MacOper("-downchks")
        ' The rlx.xml the first download wrote is gone after the empty one.
        Assert.False(File.Exists(Path.Combine(_bin, "temp", "rlx.xml")))
    End Sub

    <Fact>
    Public Sub Delete_empties_the_reader_once_confirmed()
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               ' Once the newest open form is the confirmation box, the tick
                               ' answers it OK.
                               If box.GetType().Name <> "MessageBoxForm" Then Return ' until the confirmation box is up
                               t.Stop()
                               box.DialogResult = DialogResult.OK
                           End Sub
        t.Start()
        ' The runner may run a shadow copy of MacOper: the reader library goes beside it.
        Dim driver As String = Path.Combine(Path.GetDirectoryName(GetType(Global.MacOper.cpn_comm).Assembly.Location), "libDLLK500.so")
        If Not File.Exists(driver) Then File.Copy(Path.Combine(_bin, "libDLLK500.so"), driver)
        ' Run in-process so the confirmation box opens among this process's forms, where the timer
        ' finds it.
        Global.MacOper.Program.Main({"-delchks"})
        Assert.DoesNotContain("record", File.ReadAllText(_state))
    End Sub

    <Fact>
    Public Sub Sync_sets_the_readers_clock_to_now()
        Assert.Equal("Machine synchronisée", MacOper("-sync"))
        ' The reader's clock line reads clock, then the time as yyMMddHHmm, then the weekday.
        Dim clock() As String = File.ReadAllLines(_state).Single(Function(l) l.StartsWith("clock ")).Split(" "c)
        Dim set_to As Date = Date.ParseExact(clock(1), "yyMMddHHmm", Nothing)
        ' The clock is set within the 2 minutes before now, and its weekday is the DayOfWeek
        ' number, Sunday 0.
        Assert.InRange(Date.Now - set_to, TimeSpan.Zero, TimeSpan.FromMinutes(2))
        Assert.Equal(CInt(set_to.DayOfWeek).ToString(), clock(2))
    End Sub

    <Fact>
    Public Sub Last_prints_the_newest_records_tag_number()
        Assert.Equal("258", MacOper("-last"))
    End Sub

    <Fact>
    Public Sub Without_a_reader_nothing_is_downloaded_and_the_clock_is_not_set()
        ' With no state file there is no reader: the download prints nothing, stores nothing and
        ' writes no file, and the sync reports failure.
        File.Delete(_state)
        Assert.Equal("", MacOper("-downchks"))
        Assert.Empty(Rlx())
        Assert.False(File.Exists(Path.Combine(_bin, "temp", "rlx.xml")))
        Assert.Equal("Synchronisation échouée", MacOper("-sync"))
    End Sub
End Class
