Imports System.IO
Imports System.Reflection
Imports TaltaTix
Imports Xunit

''' <summary>The main window's reader panel, readings, planning, calculation and report buttons (frmMain's
''' part), on a copy of the shipped database with one guard, and a reader (the device stand-in's state
''' file) holding two records.</summary>
<Collection("The program's settings")>
Public Class MainWindowHandlersTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own database copy and its
    ''' own reader state file, and Dispose deletes both.
    ''' </summary>
    Private ReadOnly _db As String = Path.GetTempFileName()
    Private ReadOnly _state As String = Path.GetTempFileName()

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        ' The reader's memory as the panel sees it: a machine line and two record lines. This is
        ' why the reader test counts 2, and why a reset must leave no "record" line.
        File.WriteAllText(_state, "machine 01" & vbLf & "record 24-03-05 14:07 0000A1B2C3" & vbLf & "record 24-03-05 14:20 0000000102" & vbLf)
        ' The reader library finds its state file through this variable, so reading, setting the
        ' clock and resetting all act on this file.
        Environment.SetEnvironmentVariable("DLLK500_STATE", _state)
        ' Every form reads the connection from the program's settings, so this points them at the
        ' copy. The collection attribute keeps the tests that share these settings from running in
        ' parallel.
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
        Dim dir = Path.GetDirectoryName(GetType(frm_main).Assembly.Location) ' the runner may run a shadow copy
        Directory.CreateDirectory(Path.Combine(dir, "rpts"))
        ' The reader library has to sit beside the program's assembly, and a shadow copy of it may
        ' lack the library.
        If Not File.Exists(Path.Combine(dir, "libDLLK500.so")) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "libDLLK500.so"), Path.Combine(dir, "libDLLK500.so"))
        ' The one guard, id 1 and number 101, is the tree's node "e1" and shows in the grids as
        ' "101 - Paul Martin".
        Sql("INSERT INTO emps (e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag) VALUES (1, 0, 101, 'Martin', 'Paul', 1, '')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every form between tests leaves nothing for the next test's timer to find.
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : f.Dispose() : Next
        File.Delete(_db) : File.Delete(_state)
    End Sub

    Private Shared Sub Sql(ByVal ParamArray lines() As String)
        For Each l In lines : l.xExecuteSql() : Next
    End Sub

    ''' <summary>The main window as Program opens it for the administrator, the guard checked in the tree.</summary>
    Private Shared Function MainWindow() As frm_main
        Dim login As New frm_users
        login.Show()
        login.ed_u_id.EditValue = login.ds.syrevan_user.Single(Function(u) u.u_name = "admin").u_id
        login.ed_psw.EditValue = "admin"
        login.btn_ok.PerformClick()
        Dim um As New UserManagementClass(CInt(login.ed_u_id.EditValue), login.ds) ' as Program does once the login says OK
        Dim mf As New frm_main With {.ds_users = login.ds}
        mf.DoLoad()
        mf.Show()
        mf.tr_deps.FindNodeByFieldValue("id", "e1").Checked = True
        mf.bed_ports.EditValue = "/dev/ttyS0" ' the reader's port (its search finds none here)
        Return mf
    End Function

    Private Shared Sub Click(ByVal item As DevExpress.XtraBars.BarItem)
        ' BarItem.PerformClick is not public, so reflection calls it to run the item's click
        ' handlers as a ribbon click would.
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    Private Shared Function Text(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal row As Integer, ByVal field As String) As String
        ' GetRowDisplayText gives a cell's text as the grid shows it, formatted and translated, so
        ' the asserts compare what the user sees, such as "Inconnu" for the stored type 'unknown'.
        Return CStr(GetType(DevExpress.XtraGrid.Views.Base.ColumnView).GetMethod("GetRowDisplayText", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(gv, {row, gv.Columns(field)}))
    End Function

    ''' <summary>Runs run while a timer answers each modal dialog it opens with answer.</summary>
    Private Shared Sub Answering(ByVal run As Action, ByVal answer As Action(Of Form))
        ' The timer ticks while run waits inside a modal dialog, because that dialog's message
        ' loop still dispatches timer messages.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Only the most recently opened modal form is answered.
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               ' The Tag mark keeps a dialog from being answered twice while it
                               ' closes or stays open; clearing the Tag lets the same dialog be
                               ' answered again.
                               If f IsNot Nothing AndAlso f.Tag Is Nothing Then f.Tag = "answered" : answer(f)
                           End Sub
        t.Start()
        Try
            run()
        Finally
            ' The timer is stopped even when run throws, so it cannot answer another test's
            ' dialogs.
            t.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub The_tree_focuses_its_first_node_which_Employes_Modifier_edits()
        ' Modifier edits the tree's focused node, which is the guard. His last name is read from
        ' the edit dialog, and the dialog is then cancelled.
        Dim mf = MainWindow(), name As Object = Nothing
        Answering(Sub() Click(mf.bbtn_edit_emps),
                  Sub(f)
                      name = DirectCast(f, frm_emps).ed_lname.EditValue
                      f.DialogResult = DialogResult.Cancel
                  End Sub)
        Assert.Equal("Martin", name)
    End Sub

    <Fact>
    Public Sub The_reader_panel_reads_the_reader_sets_its_clock_resets_and_closes_it()
        Dim mf = MainWindow()
        ' The two record lines in the state file give the count of 2.
        Click(mf.bbtn_test_reader)
        Assert.Equal(2, CInt(mf.ed_r_mem_rec_count.EditValue))
        ' The sync editor's second button sets the reader's clock. The state file then holds a
        ' "clock yyMMddHHmm" line, which must be no later than now and at most two minutes older.
        mf.ed_r_hrd_last_time_sync.PerformClick(mf.ed_r_hrd_last_time_sync.Properties.Buttons(1))
        Dim clock = File.ReadAllLines(_state).Single(Function(l) l.StartsWith("clock ")).Split(" "c)(1)
        Assert.InRange(Date.Now - Date.ParseExact(clock, "yyMMddHHmm", Nothing), TimeSpan.Zero, TimeSpan.FromMinutes(2))
        Assert.IsType(Of Date)(mf.ed_r_hrd_last_time_sync.EditValue)
        ' The reset asks for confirmation, answered OK here, and then empties the reader's memory,
        ' so the count reads 0.
        Answering(Sub() Click(mf.bbtn_reset), Sub(f) f.DialogResult = DialogResult.OK)
        Assert.DoesNotContain("record", File.ReadAllText(_state))
        Assert.Equal(0, CInt(mf.ed_r_mem_rec_count.EditValue))
        ' Turning the reader off clears the panel's fields.
        Click(mf.bbtn_power_reader)
        Assert.Null(mf.ed_r_mem_rec_count.EditValue)
        File.Delete(_state) ' no reader
        ' With the state file gone, the test finds no reader and the fields stay empty.
        Click(mf.bbtn_test_reader)
        Assert.Null(mf.ed_r_mem_rec_count.EditValue)
    End Sub

    <Fact>
    Public Sub An_unknown_record_added_from_the_readings_becomes_a_checkpoint_and_shows_its_type()
        ' In the database, the guard's badge 4660 is read at 14:10 and the unknown number 258 at
        ' 14:20. The guard's e_tag is set to that badge.
        Sql("INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (0, 0, '258', '2024-03-05 14:20:00', 'unknown')",
            "INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (1, 0, '4660', '2024-03-05 14:10:00', 'emp')", "UPDATE emps SET e_tag = '4660'")
        Dim mf = MainWindow()
        ' The readings panel is a private field, reached by reflection to seed the rows its
        ' download would have left.
        Dim panel = CType(GetType(frm_main).GetField("_uc_recs_info", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(mf), uc_recs_info)
        panel.Ds_recs.rlx.AddrlxRow(Nothing, 1, "4660", #3/5/2024 2:10:00 PM#, "emp", "") ' as the last download left it: the guard's badge,
        panel.Ds_recs.rlx.AddrlxRow(Nothing, 0, "258", #3/5/2024 2:20:00 PM#, "unknown", "") ' then a number not known yet
        ' The main readings grid is filled from the database, and its first row is the unknown
        ' reading.
        mf.ta_rlx.Fill(mf.ds_recs.rlx)
        Assert.Equal("Inconnu", Text(mf.gv_recs, 0, "r_type"))
        Dim defined = False ' the checkpoint defined
        ' The add button is pressed by raising its repository item's non-public button click, with
        ' the grid as sender, as a click in a cell would.
        Answering(Sub() GetType(DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).GetMethod("RaiseButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
                      .Invoke(mf.red_do_add, {mf.gc_recs, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(mf.red_do_add.Buttons(0))}),
                  Sub(f)
                      ' Dialogs are told apart by name. The first one gets ed_type 1 and is
                      ' validated; the second opens the checkpoint editor, which is the Case Else
                      ' branch.
                      Select Case f.Name
                          Case "frm_tag_identfy" ' a checkpoint
                              CType(f, frm_tag_identfy).ed_type.EditValue = 1
                              CType(f, frm_tag_identfy).btn_valid.PerformClick()
                          Case "frm_tag_identify" ' "Définir tag" (once the timer's tick is over), then closed
                              ' The first visit clicks SimpleButton1 through BeginInvoke, so this
                              ' tick returns before that click opens the editor as a modal dialog.
                              ' Once defined is set, a later visit closes this dialog with OK.
                              If defined Then f.DialogResult = DialogResult.OK Else f.BeginInvoke(New Action(AddressOf CType(f.Controls.Find("SimpleButton1", True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick))
                          Case Else ' the checkpoint's editor
                              CType(f.Controls.Find("ed_tag_lib", True)(0), DevExpress.XtraEditors.BaseEdit).EditValue = "Porte"
                              CType(f.Controls.Find("btn_valid", True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick()
                              defined = True
                              ' Clearing the mark lets a later tick answer frm_tag_identify a
                              ' second time, now with defined set.
                              Application.OpenForms("frm_tag_identify").Tag = Nothing
                      End Select
                  End Sub)
        ' After the definition, the reading's row shows as a checkpoint with the label typed in
        ' the editor, Porte, beside the guard's name.
        Assert.Equal("Point de contrôle Porte 101 - Paul Martin", Text(mf.gv_recs, 0, "r_type") & " " & Text(mf.gv_recs, 0, "t_lib") & " " & Text(mf.gv_recs, 0, "e_fullname"))
    End Sub

    ''' <summary>Calculer for two guards: the results grid (six visits, a scroll bar's height from fitting) settles
    ''' once painted instead of painting without end.</summary>
    <Fact>
    Public Sub The_results_of_two_guards_are_painted_once_and_the_window_goes_idle()
        ' This adds a second guard, one itinerary that starts at 480 with a single path, and a
        ' planning for both guards on 4 March.
        Sql("INSERT INTO emps (e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag) VALUES (2, 0, 102, 'Dupont', 'Jean', 1, '')",
            "INSERT INTO paths (p_id, p_lib) VALUES (1, 'Ronde')", "INSERT INTO itinerary (i_id, i_lib) VALUES (1, 'Nuit')",
            "INSERT INTO it2paths (i_id, p_id, p_start) VALUES (1, 1, 0)", "INSERT INTO daytype (dt_id, dt_libelle, dt_color) VALUES (1, 'Semaine', 0)",
            "INSERT INTO dt2itinerary (dt_id, i_id, i_start) VALUES (1, 1, 480)", "INSERT INTO pls (e_id, dt_id, pl_date) VALUES (1, 1, '2024-03-04 00:00:00')",
            "INSERT INTO pls (e_id, dt_id, pl_date) VALUES (2, 1, '2024-03-04 00:00:00')")
        ' There are three checkpoints with offsets 10, 20 and 30 and tolerance 5, so two guards
        ' give 2 × 3 = 6 visits.
        For t = 1 To 3
            Sql(String.Format("INSERT INTO tags (t_id, t_lib, t_num) VALUES ({0}, 'Point {0}', '{1}')", t, 10 + t),
                String.Format("INSERT INTO path2tags (p_id, t_id, pt_dtime, pt_tol, pt_order, pt_option) VALUES (1, {0}, {1}, 5, {0}, 'op0')", t, 10 * t))
        Next
        Dim mf = MainWindow()
        ' Both guards are checked, so the calculation covers each of them.
        mf.tr_deps.FindNodeByFieldValue("id", "e2").Checked = True
        mf.bed_sdate_calc.EditValue = #3/4/2024# : mf.bed_edate_calc.EditValue = #3/4/2024#
        Click(mf.bed_calc)
        ' The results grid inside gc_calc is a DataGridView, and its paints are counted while
        ' events are processed.
        Dim grid = mf.gc_calc.Controls.OfType(Of DataGridView)().Single(), paints = 0
        AddHandler grid.Paint, Sub()
                                   paints += 1
                                   If paints = 100 Then grid.ScrollBars = ScrollBars.None ' ends the loop, so that the test ends
                               End Sub
        ' Runs the pending paints. A grid that kept repainting would drive the count to 100, where
        ' the handler drops the scroll bars.
        Application.DoEvents()
        Assert.Equal(6, mf.gv_calc.RowCount)
        ' One to ten paints means the grid settled after painting.
        Assert.InRange(paints, 1, 10)
    End Sub

    <Fact>
    Public Sub The_planning_and_the_calculation_show_the_visits_their_status_share_readings_and_report()
        ' One guard is planned on 4 March with day type Semaine and itinerary Nuit, which starts
        ' at 480 and has one path.
        Sql("INSERT INTO paths (p_id, p_lib) VALUES (1, 'Ronde')", "INSERT INTO itinerary (i_id, i_lib) VALUES (1, 'Nuit')",
            "INSERT INTO it2paths (i_id, p_id, p_start) VALUES (1, 1, 0)", "INSERT INTO daytype (dt_id, dt_libelle, dt_color) VALUES (1, 'Semaine', 0)",
            "INSERT INTO dt2itinerary (dt_id, i_id, i_start) VALUES (1, 1, 480)", "INSERT INTO pls (e_id, dt_id, pl_date) VALUES (1, 1, '2024-03-04 00:00:00')")
        ' Checkpoint t sits at offset 10·t with tolerance 5, so the planned times are 08:10,
        ' 08:20, 08:30 and 08:40.
        For t = 1 To 4
            Sql(String.Format("INSERT INTO tags (t_id, t_lib, t_num) VALUES ({0}, 'Point {0}', '{1}')", t, 10 + t),
                String.Format("INSERT INTO path2tags (p_id, t_id, pt_dtime, pt_tol, pt_order, pt_option) VALUES (1, {0}, {1}, 5, {0}, 'op0')", t, 10 * t))
        Next
        ' Checkpoint 1 is read at 08:12, two minutes after 08:10 and inside the tolerance.
        ' Checkpoint 2 is read at 08:30, ten minutes after 08:20 and outside it. Checkpoints 3 and
        ' 4 are not read.
        Sql("INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (1, 1, '11', '2024-03-04 08:12:00', 'tag')",
            "INSERT INTO rlx (e_id, t_id, t_num, r_dte, r_type) VALUES (1, 2, '12', '2024-03-04 08:30:00', 'tag')")
        Dim mf = MainWindow()
        mf.bed_sdate_p.EditValue = #3/1/2024# : mf.bed_edate.EditValue = #3/31/2024#
        ' Showing the planning for March selects its page; the month holds one planned day, so the
        ' grid has one row.
        Click(mf.bbtn_show_pln)
        Assert.Same(mf.lcg_pln, mf.tcg.SelectedTabPage)
        Assert.Equal(1, CType(mf.gc_pln.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount)
        ' Checking this box makes gv_pln the grid's main view.
        mf.bed_check_pln.Checked = True
        Assert.Same(mf.gv_pln, mf.gc_pln.MainView)
        ' The start of 480 shows as 08:00, and the end adds the last offset of 40, giving 08:40.
        Assert.Equal({"Semaine", "101 - Paul Martin", "08:00", "08:40", "0", "1", "Nuit"},
                     {"dt_libelle", "e_fullname", "dt_start", "dt_end", "dt_nb_h", "dt_nb_i", "dt_ilib"}.Select(Function(f) Text(mf.gv_pln, 0, f)))

        mf.bed_sdate_calc.EditValue = #3/4/2024# : mf.bed_edate_calc.EditValue = #3/4/2024#
        Click(mf.bed_calc)
        Assert.Same(mf.lcg_calc, mf.tcg.SelectedTabPage)
        ' The readings traced above give, in path order, one done, one late and two not done.
        Assert.Equal({"Réalisé", "Hors délai", "Non réalisé", "Non réalisé"}, Enumerable.Range(0, 4).Select(Function(i) Text(mf.gv_calc, i, "p_statut")))
        Assert.Equal("101 - Paul Martin 101", Text(mf.gv_calc, 0, "e_fullname") & " " & Text(mf.gv_calc, 0, "e_mat"))
        Assert.Equal({"1", "2", "3", "4"}, Enumerable.Range(0, 4).Select(Function(i) Text(mf.gv_calc, i, "pt_order"))) ' each visit's order in its path
        ' Of four visits, one done is 25, one late is 25 and two not done are 50, in percent.
        Assert.Equal({"Réalisé 25", "Hors délai 25", "Non réalisé 50"}, mf.ch_pourcent.Series(0).Points.Select(Function(p) p.Tag & " " & p.Values(0)))
        ' Drawing lays out the chart's pane, which creates the text labels searched for next.
        mf.ch_pourcent.DrawToBitmap(New Bitmap(300, 200), New Rectangle(0, 0, 300, 200))
        Assert.Contains("Non réalisé    50", mf.ch_pourcent.GraphPane.GraphObjList.OfType(Of ZedGraph.TextObj).Select(Function(t) t.Text))
        Dim hwnd = Type.GetType("System.Windows.Forms.Hwnd, System.Windows.Forms") ' Mono's record of a window: the chart's lies in its parent's, so it is seen
        Dim window = Function(c As Control) hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {c.Handle})
        Assert.Same(window(mf.ch_pourcent.Parent), hwnd.GetProperty("Parent").GetValue(window(mf.ch_pourcent)))
        mf.bed_check_only.Checked = True
        Assert.Same(mf.lcg_report_real, mf.tcg.SelectedTabPage)
        ' Only the two visits that have a reading are listed: the first marked Réalisé, the second
        ' with an empty status.
        Assert.Equal({"Réalisé Point 1 101 - Paul Martin", " Point 2 101 - Paul Martin"}, Enumerable.Range(0, 2).Select(Function(i) Text(mf.gv_report_real, i, "r_statut") & " " & Text(mf.gv_report_real, i, "t_lib") & " " & Text(mf.gv_report_real, i, "e_fullname")))

        ' The report template goes into rpts beside the program's assembly, so that the refresh
        ' lists it in the gallery.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rpts", "Résultats des rondes.repx"), Path.Combine(Path.GetDirectoryName(GetType(frm_main).Assembly.Location), "rpts", "Résultats des rondes.repx"), True)
        Click(mf.bbtn_refresh_report)
        Dim item = mf.rgb.Gallery.Groups(0).Items.Cast(Of DevExpress.XtraBars.Ribbon.GalleryItem).Single(Function(i) i.Caption = "Résultats des rondes")
        ' The gallery's ItemClick handlers are read from a non-public field and invoked with the
        ' report's item, as a click in the gallery would.
        CType(GetType(DevExpress.XtraBars.RibbonGalleryBarItem).GetField("ItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(mf.rgb), [Delegate]).DynamicInvoke(mf.rgb, New DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs(item))
        Dim calc = CType(GetType(frm_main).GetField("_uc_calc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(mf), uc_calc)
        ' Cleared so that the next assert shows that Afficher built a printing system for the
        ' chosen report.
        calc.Uc_rep_view.PrintControl1.PrintingSystem = Nothing
        Click(mf.bbtn_view_report)
        Assert.NotNull(calc.Uc_rep_view.PrintControl1.PrintingSystem)

        ' The Rapport page's Export To › XLSX File writes the report shown.
        Dim xlsx = Path.GetTempFileName() & ".xlsx", ask = DevExpress.XtraPrinting.PrintingSystem.AskFileName
        DevExpress.XtraPrinting.PrintingSystem.AskFileName = Function(ext) xlsx
        Click(mf.PrintPreviewBarItem23.DropDownControl.ItemLinks.Single(Function(l) l.Item.Caption = "XLSX File").Item)
        DevExpress.XtraPrinting.PrintingSystem.AskFileName = ask
        Dim sheet = New NPOI.XSSF.UserModel.XSSFWorkbook(xlsx).GetSheetAt(0)
        File.Delete(xlsx)
        ' The fourth sheet row holds checkpoint 2: planned at 08:20, read at 08:30, ten minutes
        ' late, marked raté.
        Assert.Equal("Martin|Paul|04/03/2024|Semaine|Nuit|Point 2|08:20|08:30|raté", String.Join("|", sheet.GetRow(3).Cells.Select(Function(c) c.ToString())))
    End Sub
End Class
