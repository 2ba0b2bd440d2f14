Imports System.IO
Imports NPOI.XSSF.UserModel
Imports PrireNo
Imports TaltaTix
Imports Xunit

''' <summary>Planning, results and reports on a copy of the shipped database: an employee, a day
''' type whose itinerary starts at 08:00 and follows one path of checkpoints, each due some minutes
''' after the start within a tolerance of 5 minutes.</summary>
<Collection("The program's settings")>
Public Class PlanningResultsTests
    Implements IDisposable

    ''' <summary>
    ''' Path.GetTempFileName creates an empty file, which is why the constructor copies the database
    ''' over it with overwrite set.
    ''' </summary>
    Private ReadOnly _db As String = Path.GetTempFileName()
    ''' <summary>
    ''' The employee list handed to the wizard, the planning tab and the calculation; its one id
    ''' matches e_id 1 seeded in the constructor.
    ''' </summary>
    Private ReadOnly _ids As New List(Of String) From {"1"}

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        ' Every table adapter and xExecuteSql call here reads this shared setting, so it must
        ' point at the copy before the seed runs; the class shares an xUnit collection with the
        ' other database tests so they do not run in parallel while it changes.
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
        ' Seeds employee 1, path 1 started at offset 0 in itinerary 1, and day type 1 holding that
        ' itinerary at i_start 480, that is 480 / 60 = 8 hours, the start the visits are timed
        ' from.
        Sql("INSERT INTO emps (e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag) VALUES (1, 0, 101, 'Martin', 'Paul', 1, '')",
            "INSERT INTO paths (p_id, p_lib) VALUES (1, 'Ronde')", "INSERT INTO itinerary (i_id, i_lib) VALUES (1, 'Nuit')",
            "INSERT INTO it2paths (i_id, p_id, p_start) VALUES (1, 1, 0)", "INSERT INTO daytype (dt_id, dt_libelle, dt_color) VALUES (1, 'Semaine', 0)",
            "INSERT INTO dt2itinerary (dt_id, i_id, i_start) VALUES (1, 1, 480)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes the copy this test's constructor made.
        File.Delete(_db)
    End Sub

    Private Shared Sub Sql(ByVal ParamArray lines() As String)
        ' Runs the statements one by one in the order given, each against the database named by
        ' Conn_User.
        For Each l In lines : l.xExecuteSql() : Next
    End Sub

    ''' <summary>Checkpoint t (number 10 + t) of the path, due pt_dtime minutes after 08:00.</summary>
    Private Shared Sub Checkpoint(ByVal t As Integer, ByVal pt_dtime As Integer, ByVal pt_option As String)
        ' Tag t gets number 10 + t and pt_order t, so the order follows t; for example
        ' Checkpoint(2, 10, "op0") makes tag 2 numbered "12", due at 08:10 with 5 minutes either
        ' side, 08:05 to 08:15.
        Sql(String.Format("INSERT INTO tags (t_id, t_lib, t_num) VALUES ({0}, 'Point {0}', '{1}')", t, 10 + t),
            String.Format("INSERT INTO path2tags (p_id, t_id, pt_dtime, pt_tol, pt_order, pt_option) VALUES (1, {0}, {1}, 5, {0}, '{2}')", t, pt_dtime, pt_option))
    End Sub

    Private Shared Sub Read(ByVal t As Integer, ByVal r_dte As String)
        ' Uses the same number 10 + t as Checkpoint so the reading matches that tag; every reading
        ' belongs to employee 1.
        Sql(String.Format("INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (1, {0}, '{1}', '{2}', 'tag')", t, 10 + t, r_dte))
    End Sub

    ''' <summary>Runs the results tab's calculation from the 4th to the 5th of March 2024 and returns the
    ''' status and read time of each planned visit, by date and checkpoint.</summary>
    Private Function Calc(ByVal uc As uc_calc, Optional ByVal edate As Date = #3/5/2024#) As Dictionary(Of String, String)
        ' Plans employee 1 on day type 1 for both days the calculation covers; each call inserts
        ' these rows again, so a test calls Calc once.
        Sql("INSERT INTO pls (e_id, dt_id, pl_date) VALUES (1, 1, '2024-03-04 00:00:00')", "INSERT INTO pls (e_id, dt_id, pl_date) VALUES (1, 1, '2024-03-05 00:00:00')")
        ' The calculation takes its date range from the main window's two date editors, so a fresh
        ' main window is attached first.
        uc.frm_main = New frm_main
        uc.frm_main.bed_sdate.EditValue = #3/4/2024#
        uc.frm_main.bed_edate.EditValue = edate
        ' The plans must be loaded for the ids before Calc_res turns them into visits.
        uc.FillPlnDatatable(_ids)
        uc.Calc_res()
        ' Keys are the day and the checkpoint id, e.g. "04 2"; values are the status followed by
        ' the reading's time when there is one, e.g. "raté 08:18", or just "non" without a
        ' reading.
        Return uc.ds_pls.pls_det.ToDictionary(Function(r) r.pl_date.ToString("dd ") & r.t_id, Function(r) r.p_statut & If(r.Isr_dteNull, "", r.r_dte.ToString(" HH:mm")))
    End Function

    <Fact>
    Public Sub The_wizard_plans_a_cycle_of_day_types_over_the_dates_and_the_planning_tab_shows_it()
        Using wz As New uc_pln(_ids)
            wz.Show()
            wz.ed_sdate.EditValue = #3/4/2024#
            wz.ed_edate.EditValue = #3/8/2024#
            ' A cycle of 2 day types over the 4th to the 8th; the next step builds one row per day
            ' of the cycle.
            wz.ed_cylcle_type.EditValue = CInt(pl_type.cycle)
            wz.ed_cylcle_tot.EditValue = 2
            wz.btn2_next.PerformClick()
            Assert.Equal({"Jour 1", "Jour 2"}, wz.ds.dt_days.Select(Function(d) d.d_name))
            ' The user clicks Jour 1's day type, opens its list with a click, takes its first line with the keys and
            ' clicks Jour 2.
            Dim grid = wz.GridControl1.Controls.OfType(Of DataGridView)().Single(), combo As Control = Nothing
            ' A point 5 pixels inside the displayed rectangle of column c, row r, so the click
            ' lands within the cell.
            Dim cell = Function(c As Integer, r As Integer) grid.GetCellDisplayRectangle(c, r, False).Location + New Size(5, 5)
            EditorTests.Steps(Sub() EditorTests.ClickAt(grid, cell(1, 0)),
                              Sub()
                                  ' While the cell is edited the grid hosts a lookup editor; its
                                  ' inner ComboBox is what takes the click and the keys.
                                  combo = grid.Controls.OfType(Of DevExpress.XtraEditors.GridLookUpEdit)().Single().Controls.OfType(Of ComboBox)().Single()
                                  EditorTests.ClickAt(combo, New Point(5, 5))
                              End Sub,
                              Sub() EditorTests.Send(combo, &H100, Keys.Down), Sub() EditorTests.Send(combo, &H100, Keys.Enter), ' WM_KEYDOWN
                              Sub() EditorTests.ClickAt(grid, cell(0, 1)))
            wz.btn3_next.PerformClick()
            ' The 2-day cycle alternates over the 5 dates: 4th Jour 1 (day type 1), 5th Jour 2 (0,
            ' none), 6th Jour 1, 7th Jour 2, 8th Jour 1.
            Assert.Equal({1, 0, 1, 0, 1}, wz.ds.dt_pldates.Select(Function(d) d.dt_id))
            wz.btn4_next.PerformClick()
            Assert.Equal(DialogResult.OK, wz.DialogResult)
        End Using
        Dim pls As New uc_pls With {.Ids = _ids}
        pls.ShowPlanning(#3/1/2024#, #3/31/2024#)
        ' Only the dates with a day type became plans, hence 04, 06 and 08, each under day type
        ' 1's label.
        Assert.Equal({"04 Semaine", "06 Semaine", "08 Semaine"}, pls.ds.plx.Select(Function(r) r.pl_date.ToString("dd ") & r.dt_libelle))
    End Sub

    <Fact>
    Public Sub Two_days_ticked_in_the_planning_tab_are_deleted_and_the_others_stay()
        ' Plans the 4th to the 7th; the ticked rows 0 and 2 below are the 4th and the 6th.
        For d = 4 To 7 : Sql(String.Format("INSERT INTO pls (e_id, dt_id, pl_date) VALUES (1, 1, '2024-03-0{0} 00:00:00')", d)) : Next
        Using f As New Form
            Dim pls As New uc_pls With {.Ids = _ids, .Dock = DockStyle.Fill}
            ' The control is shown in a form so that its grid exists on screen for the clicks.
            f.Controls.Add(pls) : f.Show()
            pls.ShowPlanning(#3/1/2024#, #3/31/2024#)
            TagsPathsTests.Click(pls.gv_pls, "Sélection", 0) : TagsPathsTests.Click(pls.gv_pls, "Sélection", 2)
            ' Answers the confirmation box of DoDelSelection with Yes so the deletion goes ahead.
            TagsPathsTests.Answering(AddressOf pls.DoDelSelection, Sub(d) d.DialogResult = DialogResult.Yes)
            Assert.Equal({"05", "07"}, pls.ds.plx.Select(Function(r) r.pl_date.ToString("dd")))
        End Using
    End Sub

    <Fact>
    Public Sub Fast_planning_twice_over_days_picked_in_the_calendar_plans_each_day_once()
        ' Two runs over the same days check that planning again adds no second plan for a day.
        For i = 1 To 2
            Using frm As New frm_dt_add_fast With {.Ids = _ids}
                frm.Show()
                frm.ed_dt_id.EditValue = 1
                ' The calendar gives the day picked at the time of day its picker stood at.
                frm.ed_dstart.Controls.OfType(Of DateTimePicker).Single().Value = #3/4/2024 6:50:13 AM#
                ' Both ends carry a time of day, yet the plans must be stored at midnight.
                frm.ed_dend.Controls.OfType(Of DateTimePicker).Single().Value = #3/6/2024 6:50:13 AM#
                frm.btn_ok.PerformClick()
            End Using
        Next
        Dim pls As New uc_pls With {.Ids = _ids}
        pls.ShowPlanning(#3/1/2024#, #3/31/2024#)
        ' Three days, each once at 00:00, despite the two runs and the 06:50:13 times.
        Assert.Equal({"04 00:00", "05 00:00", "06 00:00"}, pls.ds.plx.Select(Function(r) r.pl_date.ToString("dd HH:mm")))
    End Sub

    <Fact>
    Public Sub Dates_typed_in_fast_planning_are_read_day_first_as_their_mask_shows()
        Using frm As New frm_dt_add_fast With {.Ids = _ids}
            frm.Show()
            frm.ed_dt_id.EditValue = 1
            ' Types the text into the editor's inner picker as WM_CHAR messages, one per
            ' character, then confirms with Enter.
            Dim typeIn = Sub(ed As Control, d As String)
                             Dim box = ed.Controls.OfType(Of DateTimePicker).Single()
                             Array.ForEach(d.ToCharArray(), Sub(c) EditorTests.Send(box, &H102, AscW(c))) ' WM_CHAR
                             EditorTests.Send(box, &H100, Keys.Enter) ' WM_KEYDOWN
                         End Sub
            ' Each editor is focused before its text is typed, so the keys reach it.
            EditorTests.Steps(Sub() frm.ed_dstart.Focus(), Sub() typeIn(frm.ed_dstart, "04/03/2024"),
                              Sub() frm.ed_dend.Focus(), Sub() typeIn(frm.ed_dend, "06/03/2024"))
            Assert.Equal("04/03/2024", EditorTests.Shown(frm.ed_dstart))
            frm.btn_ok.PerformClick()
        End Using
        Dim pls As New uc_pls With {.Ids = _ids}
        pls.ShowPlanning(#3/1/2024#, #3/31/2024#)
        ' 04/03/2024 to 06/03/2024 read day first covers the 4th to the 6th, three plans; read
        ' month first the two ends would fall in other months.
        Assert.Equal({"04", "05", "06"}, pls.ds.plx.Select(Function(r) r.pl_date.ToString("dd")))
    End Sub

    <Fact>
    Public Sub Enter_on_the_open_day_type_list_picks_it_and_leaves_fast_planning_open()
        Using frm As New frm_dt_add_fast With {.Ids = _ids}
            frm.Show()
            Dim combo = frm.ed_dt_id.Controls.OfType(Of ComboBox)().Single()
            ' Opens the list with a click, moves to its first line and presses Enter while the
            ' list is open.
            EditorTests.Steps(Sub() EditorTests.ClickAt(combo, New Point(5, 5)),
                              Sub() EditorTests.Send(combo, &H100, Keys.Down), Sub() EditorTests.Send(combo, &H100, Keys.Enter)) ' WM_KEYDOWN
            ' Day type 1, the only one seeded, is picked and the form stays open, its DialogResult
            ' still None.
            Assert.Equal(1, frm.ed_dt_id.EditValue)
            Assert.Equal(DialogResult.None, frm.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub Results_show_visits_done_late_and_missed_and_a_report_lists_them()
        ' Checkpoints due at 08:00, 08:10 and 08:20, each with a window of 5 minutes either side.
        Checkpoint(1, 0, "op0") : Checkpoint(2, 10, "op0") : Checkpoint(3, 20, "op0")
        ' On the 4th: point 1 read at 08:02, inside 07:55 to 08:05, so ok; point 2 at 08:18, past
        ' 08:15 but within the itinerary, so raté; point 3 never read, so non. The 5th has no
        ' readings.
        Read(1, "2024-03-04 08:02:00") : Read(2, "2024-03-04 08:18:00")
        Using uc As New uc_calc
            Dim res = Calc(uc)
            Assert.Equal("ok 08:02", res("04 1"))
            Assert.Equal("raté 08:18", res("04 2"))
            Assert.Equal("non", res("04 3"))
            Assert.Equal({"non"}, res.Where(Function(r) r.Key.StartsWith("05")).Select(Function(r) r.Value).Distinct())
            ' 3 checkpoints on each of the 2 planned days give 6 rows.
            Assert.Equal(6, uc.gv_calc.RowCount)

            Dim xlsx As String = Path.GetTempFileName() & ".xlsx"
            uc.ViewReport(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rpts", "Résultats des rondes.repx"))
            ' The export asks this function for its file name, so the workbook is written to the
            ' temporary path without a dialog.
            DevExpress.XtraPrinting.PrintingSystem.AskFileName = Function(ext) xlsx
            uc.Uc_rep_view.PrintControl1.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx)
            Dim sheet = New XSSFWorkbook(xlsx).GetSheetAt(0)
            ' Each row the sheet holds becomes its cell texts joined by "|"; missing rows are
            ' skipped.
            Dim rows = Enumerable.Range(0, sheet.LastRowNum + 1).Select(Function(i) sheet.GetRow(i)).Where(Function(r) r IsNot Nothing) _
                .Select(Function(r) String.Join("|", r.Cells.Select(Function(c) c.ToString()))).ToList()
            File.Delete(xlsx)
            ' Columns are last name, first name, date, day type, itinerary, checkpoint, due time,
            ' read time and status; Point 2 is due 08:00 + 10 = 08:10.
            Assert.Contains("Martin|Paul|04/03/2024|Semaine|Nuit|Point 2|08:10|08:18|raté", rows)
            Assert.Contains("Martin|Paul|05/03/2024|Semaine|Nuit|Point 3|08:20||non", rows)
            ' Each column is as wide as its caption and values (widths in 1/256 of a character).
            Assert.All(Enumerable.Range(0, 9), Sub(i) Assert.InRange(sheet.GetColumnWidth(i), 256 * rows.Skip(1).Max(Function(r) r.Split("|"c)(i).Length), 65280))
        End Using
    End Sub

    ''' <summary>The window of a visit holds both its ends; a reading outside it but within the
    ''' itinerary (08:00 to the last window's end, 08:45, left out) is late; an op1 visit is done by a
    ''' reading anywhere in the itinerary.</summary>
    <Fact>
    Public Sub A_visit_is_done_within_its_window_late_within_the_itinerary_and_missed_after_it()
        ' Due times 08:00 to 08:40 in steps of 10 minutes; point 4 is op1.
        Checkpoint(1, 0, "op0") : Checkpoint(2, 10, "op0") : Checkpoint(3, 20, "op0") : Checkpoint(4, 30, "op1") : Checkpoint(5, 40, "op0")
        ' Point 1 at 07:55 is the lower end of 07:55 to 08:05 and point 2 at 08:15 the upper end
        ' of 08:05 to 08:15, both ok; point 3 at 08:26 is past 08:25, so raté.
        Read(1, "2024-03-04 07:55:00") : Read(2, "2024-03-04 08:15:00") : Read(3, "2024-03-04 08:26:00")
        ' Point 4, op1, is ok at 08:01 though due 08:30; point 5 at 08:45 ends its window 08:35 to
        ' 08:45, so ok; on the 5th, 08:46 is past the itinerary's end, so non.
        Read(4, "2024-03-04 08:01:00") : Read(5, "2024-03-04 08:45:00") : Read(5, "2024-03-05 08:46:00")
        Using uc As New uc_calc
            Dim res = Calc(uc)
            Assert.Equal({"ok 07:55", "ok 08:15", "raté 08:26", "ok 08:01", "ok 08:45"}, Enumerable.Range(1, 5).Select(Function(t) res("04 " & t)))
            Assert.Equal("non", res("05 5"))
        End Using
    End Sub

    ''' <summary>Calculated again with an end date that has a time of day (the shown visits are filtered
    ''' up to it), while the results grid shows the visits the calculation rebuilds.</summary>
    <Fact>
    Public Sub An_end_date_with_a_time_of_day_calculates_again_while_the_visits_are_shown()
        ' 50 checkpoints due 1 to 50 minutes after 08:00 give 50 visits on each of the 2 days, 100
        ' in all.
        For t = 1 To 50 : Checkpoint(t, t, "op0") : Next
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(GetType(frm_main).Assembly.Location), "rpts"))
        ' The control is shown in a form so its results grid is live while the calculation runs
        ' again.
        Using f As New Form, uc As New uc_calc With {.Dock = DockStyle.Fill}
            f.Controls.Add(uc)
            f.Show()
            ' The end is 12:30 on the 5th, after every visit of that day (08:01 to 08:50).
            Calc(uc, #3/5/2024 12:30:00 PM#)
            uc.Calc_res()
            ' The grid still counts all 100 rebuilt visits after the second run.
            Assert.Equal(100, uc.gv_calc.RowCount)
        End Using
    End Sub
End Class
