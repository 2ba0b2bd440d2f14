Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports PrireNo
Imports TaltaTix
Imports Xunit

''' <summary>Checkpoints, paths and itineraries through the program's own panels and dialogs, on a
''' copy of the shipped database; the dialogs they open are answered as a user would.</summary>
<Collection("The program's settings")>
Public Class TagsPathsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own temporary file for the database, so a test never writes to the
    ''' shipped copy. xUnit creates a new instance of the class for every test, so each test starts
    ''' from the shipped contents.
    ''' </summary>
    Private ReadOnly _db As String = Path.GetTempFileName()
    ''' <summary>
    ''' Window the panels under test are docked into. It stays hidden until Show shows it, and it is
    ''' disposed with the test.
    ''' </summary>
    Private ReadOnly _host As New Form With {.Size = New Size(1000, 700)}

    Public Sub New()
        ' Overwrites the empty file that GetTempFileName has just created with the database
        ' shipped next to the test assembly; True allows the overwrite.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        ' Points the program's user connection at the copy. Because this setting is shared, the
        ' Collection attribute keeps these tests from running in parallel with others in the same
        ' collection.
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _host.Dispose()
        ' Removes the copy so temporary databases do not pile up between runs.
        File.Delete(_db)
    End Sub

    ''' <summary>Runs act; each modal dialog it opens gets the next answer. A dialog still open 15 s
    ''' later is cancelled, so no test waits on one.</summary>
    Shared Sub Answering(act As Action, ParamArray answers As Action(Of Form)())
        ' The answers are used up in the order given, one for each dialog not seen before.
        Dim q As New Queue(Of Action(Of Form))(answers)
        ' The timer ticks every 50 ms while a dialog stays open. Without this set, a dialog still
        ' open on the next tick would take the following answer too.
        Dim seen As New HashSet(Of Form)
        Dim limit = Date.Now.AddSeconds(15)
        Dim failure As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it keeps running inside the modal loop
        ' that act enters when it opens a dialog.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The last visible modal form is taken as the innermost dialog, the
                               ' one waiting for an answer.
                               Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                               If f Is Nothing Then Return
                               ' Past the deadline, every tick cancels the topmost dialog, one per
                               ' tick, until act can return.
                               If Date.Now > limit Then
                                   f.DialogResult = DialogResult.Cancel
                               ElseIf q.Count > 0 AndAlso seen.Add(f) Then
                                   ' Answered outside the timer's tick, so that the dialogs the answer
                                   ' opens get theirs.
                                   Dim a = q.Dequeue()
                                   ' Queued rather than run inside the tick, so the tick finishes
                                   ' first. If the answer opens a dialog of its own, the timer
                                   ' keeps ticking inside that dialog's modal loop and can answer
                                   ' it.
                                   f.BeginInvoke(Sub()
                                                     Try
                                                         a(f)
                                                     Catch ex As Exception
                                                         ' Keeps only the first failure. The dialog is
                                                         ' cancelled so act can return, and the failure is
                                                         ' rethrown after it.
                                                         failure = If(failure, ex)
                                                         f.DialogResult = DialogResult.Cancel
                                                     End Try
                                                 End Sub)
                               End If
                           End Sub
        t.Start()
        Try
            act()
        Finally
            ' Disposed even when act throws, so no later tick answers a dialog opened by another
            ' test.
            t.Dispose()
        End Try
        ' An assertion that fails inside an answer surfaces here as the test's own failure.
        If failure IsNot Nothing Then Throw failure
        ' Every answer must have been used. If an expected dialog never opened, the test fails
        ' here.
        Assert.Empty(q)
    End Sub

    ''' <summary>
    ''' Answer that closes a dialog or message box as confirmed.
    ''' </summary>
    Shared ReadOnly OK As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>Fills the dialog's editors (name, value, ...) and clicks the button named last.</summary>
    Shared Function Fill(ParamArray nameValues() As Object) As Action(Of Form)
        Return Sub(f)
                   ' Stops at Length - 2, so the last item, the button name, is never read as an
                   ' editor. Example: ("a", 1, "b", 2, "btn") gives i = 0 and 2.
                   For i = 0 To nameValues.Length - 2 Step 2
                       ' Find also searches nested containers. Single throws on a missing or
                       ' duplicated name, and inside Answering that fails the test.
                       DirectCast(f.Controls.Find(CStr(nameValues(i)), True).Single(), BaseEdit).EditValue = nameValues(i + 1)
                   Next
                   ' Runs the button's handler. A handler that refuses the input leaves
                   ' DialogResult at None, which several tests assert.
                   DirectCast(f.Controls.Find(CStr(nameValues.Last), True).Single(), SimpleButton).PerformClick()
               End Sub
    End Function

    Shared Function Texts(gv As GridView, ParamArray fields() As String) As String()
        ' Returns one string per grid row, the listed fields joined by spaces. "Porte 0 5 op3"
        ' therefore reads as t_lib, pt_dtime, pt_tol, pt_option, and rows come in the view's
        ' order.
        Return Enumerable.Range(0, gv.RowCount).Select(Function(h) String.Join(" ", fields.Select(Function(c) gv.GetRowCellValue(h, c)))).ToArray()
    End Function

    Function Show(Of T As Control)(uc As T) As T
        ' Only one panel is hosted at a time; the previous one is removed.
        _host.Controls.Clear()
        _host.Controls.Add(uc)
        uc.Dock = DockStyle.Fill
        _host.Show()
        ' Lets pending messages, such as the panel's load handling, run before the test reads the
        ' panel.
        Application.DoEvents()
        Return uc
    End Function

    ''' <summary>Checkpoints and paths as the other jobs leave them (tag numbers 11, 22, 33...).</summary>
    Shared Function Tags(ParamArray names() As String) As Integer()
        ' Each name is saved with the number 11 × (position + 1); "Porte", "Quai", "Parking" get
        ' "11", "22", "33". ToArray runs the lazy Select once and in order, so each id read by
        ' getLast matches its name.
        Dim ds As New ds_tags, ta As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        Return names.Select(Function(n, i)
                                ta.Update(ds.tags.AddtagsRow(n, CStr(11 * (i + 1)), ""))
                                Return CInt(ta.getLast())
                            End Function).ToArray()
    End Function

    ''' <summary>
    ''' tids and times must be the same length and aligned: times(i) is the pass time of tids(i), in
    ''' minutes, as the other tests read pt_dtime back.
    ''' </summary>
    Shared Function PathWith(name As String, tids() As Integer, times() As Integer) As Integer
        Dim ds As New ds_paths, ta As New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        ta.Update(ds.paths.AddpathsRow(name, ""))
        ' The id of the path just saved, used as p_id for each of its links.
        Dim pid As Integer = ta.getLast()
        Dim tp As New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
        For i = 0 To tids.Length - 1
            Dim r = ds.path2tags.Newpath2tagsRow
            ' Every link gets tolerance 0 and the same order and option values.
            r.p_id = pid : r.t_id = tids(i) : r.pt_dtime = times(i) : r.pt_tol = 0 : r.pt_order = -1 : r.pt_option = "op0"
            ds.path2tags.Addpath2tagsRow(r)
            ' Each link is saved as soon as it is added.
            tp.Update(r)
        Next
        Return pid
    End Function

    <Fact>
    Public Sub Itineraries_are_added_renamed_and_deleted_with_their_paths_and_start_offsets()
        Dim t = Tags("Porte", "Quai", "Parking")
        ' Both rounds end on Quai. The north round lasts 40 minutes and the south round 25.
        PathWith("Ronde nord", {t(0), t(1)}, {0, 40})
        PathWith("Ronde sud", {t(2), t(1)}, {0, 25})
        Dim uc = Show(New uc_itinerary)
        For Each name In {"Nuit", "Jour"}
            Answering(AddressOf uc.DoAdd, Fill("ed_itinerary_lib", name, "ed_itinerary_desc", "Semaine", "btn_valid"))
        Next
        ' The itineraries are listed in the order they were added.
        Assert.Equal({"Nuit", "Jour"}, Texts(uc.GridView1, "i_lib"))

        ' Night: the north round first (its start is fixed), then the south round; it may not
        ' start before the north round (40 minutes) is over.
        uc.bs_itinerary.Position = 0
        ' Clicked with the dialog's default selection, the first path, so the north round is
        ' assigned with start 0.
        Answering(AddressOf uc.btn_add_path.PerformClick, Fill("btn_valid"))
        Answering(AddressOf uc.btn_add_path.PerformClick,
                  Sub(f)
                      ' Selects the second path, the south round.
                      DirectCast(f, frm_affect_path).bs_paths.Position = 1
                      ' A start at 00:30 falls inside the north round's 40 minutes, so the button
                      ' leaves the dialog open.
                      Fill("ed_pstart", New Date(2009, 11, 4, 0, 30, 0), "btn_valid")(f)
                      Assert.Equal(DialogResult.None, f.DialogResult)
                      ' A start at 01:00 is accepted and stored as 60 minutes, as the next
                      ' assertion reads.
                      Fill("ed_pstart", New Date(2009, 11, 4, 1, 0, 0), "btn_valid")(f)
                  End Sub)
        Assert.Equal({"Ronde nord 0", "Ronde sud 60"}, Texts(uc.GridView3, "p_lib", "p_start"))

        ' Renames the first itinerary, since the position is still 0.
        Answering(AddressOf uc.DoModif, Fill("ed_itinerary_lib", "Nuit d'hiver", "btn_valid"))
        uc.bs_itinerary.Position = 1
        ' Deletes the second itinerary; OK answers the confirmation.
        Answering(AddressOf uc.DoDel, OK)

        ' A new panel reads everything back from the database, so these assertions check what was
        ' saved, not what the old panel held.
        uc = Show(New uc_itinerary)
        Assert.Equal({"Nuit d'hiver"}, Texts(uc.GridView1, "i_lib"))
        Assert.Equal({"Ronde nord 0", "Ronde sud 60"}, Texts(uc.GridView3, "p_lib", "p_start"))
    End Sub
    ''' <summary>Ticks a row's check mark as a click on it does.</summary>
    Shared Sub Tick(gv As GridView, ParamArray names() As String)
        For Each n In names
            ' Single throws unless exactly one row carries that label. Clicking the same label
            ' twice unticks it, which the import test relies on.
            Click(gv, " ", Enumerable.Range(0, gv.RowCount).Single(Function(i) CStr(gv.GetRowCellValue(i, "t_lib")) = n))
        Next
    End Sub

    ''' <summary>A left click in row h's cell of the column headed header.</summary>
    Shared Sub Click(gv As GridView, header As String, h As Integer)
        ' The grid control is expected to hold exactly one DataGridView child, which receives the
        ' click.
        Dim dgv = gv.GridControl.Controls.OfType(Of DataGridView)().Single()
        Dim c = dgv.Columns.Cast(Of DataGridViewColumn).Single(Function(x) x.HeaderText = header).Index
        ' The rectangle of the displayed cell; the 5-pixel offset puts the click point inside it.
        Dim r = dgv.GetCellDisplayRectangle(c, h, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            ' Reflection calls the protected mouse handlers in the order down, up, click, as a
            ' real click would, without moving the cursor.
            GetType(DataGridView).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {e})
        Next
    End Sub

    Shared Function TagForm(name As String, num As String) As Action(Of Form)
        ' Every checkpoint added through this gets the same description, which the grid assertions
        ' expect.
        Return Fill("ed_tag_lib", name, "ed_tag_num", num, "ed_tag_desc", "Bâtiment A", "btn_valid")
    End Function

    <Fact>
    Public Sub Checkpoints_are_added_renamed_and_deleted_unless_a_path_holds_them()
        Dim uc = Show(New uc_tags)
        ' Three checkpoints, numbered 1193046, 42 and 7.
        For Each t In {({"Porte", "1193046"}), ({"Quai", "42"}), ({"Parking", "7"})}
            Answering(AddressOf uc.DoAdd, TagForm(t(0), t(1)))
        Next
        uc.bs_tags.Position = 0
        ' Renames the first checkpoint.
        Answering(AddressOf uc.DoModif, Fill("ed_tag_lib", "Porte nord", "btn_valid"))
        ' A path holds the dock: it stays. The car park goes.
        PathWith("Ronde", {uc.Ds_tags.tags(1).t_id}, {0})
        uc.bs_tags.Position = 1
        ' The deletion is confirmed, yet Quai stays because a path holds it, as the final
        ' assertion shows.
        Answering(AddressOf uc.DoDel, OK)
        uc.bs_tags.Position = 2
        ' Parking, held by no path, is deleted.
        Answering(AddressOf uc.DoDel, OK)

        uc = Show(New uc_tags)
        Assert.Equal({"Porte nord 1193046 Bâtiment A", "Quai 42 Bâtiment A"}, Texts(uc.GridView1, "t_lib", "t_num", "t_desc"))
    End Sub

    <Fact>
    Public Sub A_checkpoint_number_in_use_by_a_checkpoint_or_a_badge_is_refused()
        Dim ds As New ds_emps
        ' Saves an employee whose badge number is "555".
        Call New CRDal.ds_empsTableAdapters.empsTableAdapter().Update(ds.emps.AddempsRow(0, 1, "Martin", "Paul", 1, "555", {0}))
        ' Porte gets the number "11".
        Tags("Porte")
        Using f As New frm_tags
            f.Show()
            Answering(AddressOf f.DoAdd,
                      Sub(e)
                          ' Number 11 belongs to a checkpoint and 555 to a badge. Both leave the
                          ' dialog open.
                          For Each used In {"11", "555"}
                              TagForm("Quai", used)(e)
                              Assert.Equal(DialogResult.None, e.DialogResult)
                          Next
                          TagForm("Quai", "42")(e)
                      End Sub)
            ' Only the accepted number, 42, was saved.
            Assert.Equal({"Porte 11", "Quai 42"}, Texts(f.GridView1, "t_lib", "t_num"))
        End Using
    End Sub

    Function ShowPaths() As uc_paths
        Dim uc = Show(New uc_paths)
        ' As the main window's paths tab fills it.
        uc.ta_paths.Fill(uc.Ds_paths.paths)
        ' Both tables are filled before the tests read or select rows.
        uc.ta_tags.Fill(uc.Ds_paths.tags)
        Return uc
    End Function

    <Fact>
    Public Sub Paths_are_added_renamed_and_deleted_with_their_checkpoints_and_times()
        Tags("Porte", "Quai", "Parking")
        Dim uc = ShowPaths()
        ' For each path, an empty name is tried first and must be refused before the real name is
        ' given.
        For Each name In {"Ronde nord", "Ronde sud", "Ronde test"}
            Answering(AddressOf uc.DoAdd,
                      Sub(f)
                          Fill("btn_valid")(f)
                          Assert.Equal(DialogResult.None, f.DialogResult) ' no name: refused
                          Fill("ed_path_lib", name, "ed_path_desc", "Bâtiment A", "btn_valid")(f)
                      End Sub)
        Next
        ' The north round: three checkpoints in order, the first at the start, the last 45 minutes
        ' in, both within 5 minutes.
        uc.bs_paths.Position = 0
        ' On the order tab, ticking Porte, Parking and Quai in that order and assigning them keeps
        ' that order. The first-and-last option then sets the end at 45 minutes with a 5-minute
        ' tolerance, and SimpleButton6 applies it. The OK answers the dialog that follows.
        Answering(AddressOf uc.btn_add_tag.PerformClick,
                  Sub(f)
                      Dim fa = DirectCast(f, frm_affect_tags)
                      fa.tc.SelectedTabPage = fa.tp_ordre
                      Tick(fa.gv_tags1, "Porte", "Parking", "Quai")
                      fa.btn_affect.PerformClick()
                      fa.ch_first_last.Checked = True
                      fa.ed_etime.EditValue = New Date(2010, 1, 29, 0, 45, 0)
                      fa.ed_tol2.EditValue = New Date(2010, 1, 29, 0, 5, 0)
                      fa.SimpleButton6.PerformClick()
                  End Sub, OK)
        ' Only the first and last checkpoints get a time and tolerance; the middle one stays at 0
        ' 0. All three get option op3.
        Dim rows = {"Porte 0 5 op3", "Parking 0 0 op3", "Quai 45 5 op3"}
        Assert.Equal(rows, Texts(uc.gv_p2tags, "t_lib", "pt_dtime", "pt_tol", "pt_option"))

        ' Renames the first path.
        Answering(AddressOf uc.DoModif, Fill("ed_path_lib", "Ronde nord-est", "btn_valid"))
        uc.bs_paths.Position = 2
        ' Deletes the third path.
        Answering(AddressOf uc.DoDel, OK)

        uc = ShowPaths()
        Assert.Equal({"Ronde nord-est Bâtiment A", "Ronde sud Bâtiment A"}, Texts(uc.GridView1, "p_lib", "p_desc"))
        uc.bs_paths.Position = 0
        Assert.Equal(rows, Texts(uc.gv_p2tags, "t_lib", "pt_dtime", "pt_tol", "pt_option"))
        ' Reopened, the configuration shows the stored end time and tolerance.
        Answering(AddressOf uc.btn_add_tag.PerformClick,
                  Sub(f)
                      Dim fa = DirectCast(f, frm_affect_tags)
                      ' The stored 45 and 5 minutes are shown back as 00:45 and 00:05.
                      Assert.Equal({"00:45", "00:05"}, {EditorTests.Shown(fa.ed_etime), EditorTests.Shown(fa.ed_tol2)})
                      fa.DialogResult = DialogResult.Cancel
                  End Sub)
    End Sub
    <Fact>
    Public Sub Timed_checkpoints_take_distinct_times_and_a_removed_first_one_shifts_the_others()
        Tags("Porte", "Quai", "Parking")
        Dim uc = ShowPaths()
        Answering(AddressOf uc.DoAdd, Fill("ed_path_lib", "Ronde sud", "btn_valid"))
        ' Each checkpoint picked gets its pass time (the first one's is 0); a second checkpoint at
        ' 20 minutes is refused.
        Dim at = Function(m As Integer) New Date(2010, 1, 29, 0, m, 0)
        Answering(AddressOf uc.btn_add_tag.PerformClick,
                  Sub(f)
                      Dim fa = DirectCast(f, frm_affect_tags)
                      fa.tc.SelectedTabPage = fa.tp_time
                      ' Four picks, each answered in turn. Porte gets only a tolerance, since the
                      ' first checkpoint's time is 0. Quai gets 20 and Parking 35 with tolerance
                      ' 5. The second Porte asks for 20, which is refused. The two OKs answer the
                      ' dialogs opened after validation.
                      For Each name In {"Porte", "Quai", "Parking", "Porte"}
                          ' Assumes the binding source lists the tags in the table's order.
                          fa.bs_tagss.Position = fa.Ds_tags.tags.ToList.FindIndex(Function(r) r.t_lib = name)
                          fa.btn_affect_tags.PerformClick()
                      Next
                      ' The refused fourth pick added no row.
                      Assert.Equal({0, 20, 35}, fa.Ds_paths.dd1.Select(Function(r) r.pt_dtime))
                      fa.btn_valid.PerformClick()
                  End Sub,
                  Fill("ed_tol", at(0), "btn_valid"), Fill("ed_dtime", at(20), "ed_tol", at(0), "btn_valid"),
                  Fill("ed_dtime", at(35), "ed_tol", at(5), "btn_valid"), Fill("ed_dtime", at(20), "ed_tol", at(0), "btn_valid"), OK, OK)
        Assert.Equal({"Porte 0 op0", "Quai 20 op0", "Parking 35 op0"}, Texts(uc.gv_p2tags, "t_lib", "pt_dtime", "pt_option"))

        ' The first checkpoint removed: the next one takes its time, the others keep their gaps.
        uc.bs_dd.Position = 0
        ' Removes the first checkpoint; OK confirms.
        Answering(AddressOf uc.btn_del_tag.PerformClick, OK)
        uc = ShowPaths()
        ' Quai moves from 20 to 0. Parking moves from 35 to 15, keeping its 15-minute gap to Quai
        ' and its tolerance of 5.
        Assert.Equal({"Quai 0 0", "Parking 15 5"}, Texts(uc.gv_p2tags, "t_lib", "pt_dtime", "pt_tol"))

        ' Both left removed in the dialog and saved: the path keeps none.
        Answering(AddressOf uc.btn_add_tag.PerformClick,
                  Sub(f)
                      Dim fa = DirectCast(f, frm_affect_tags)
                      fa.tc.SelectedTabPage = fa.tp_time
                      ' Clicked twice, once for each of the two remaining checkpoints.
                      fa.SimpleButton1.PerformClick()
                      fa.SimpleButton1.PerformClick()
                      fa.btn_valid.PerformClick()
                  End Sub, OK, OK, OK)
        uc = ShowPaths()
        Assert.Empty(Texts(uc.gv_p2tags, "t_lib"))
    End Sub
    <Fact>
    Public Sub The_animation_shows_a_paths_checkpoints_in_pass_order()
        Dim t = Tags("Porte", "Quai", "Parking")
        ' The links are saved out of order: Parking at 30, Porte at 0, Quai at 15.
        PathWith("Ronde", {t(2), t(0), t(1)}, {30, 0, 15})
        Dim uc = ShowPaths()
        Answering(AddressOf uc.btn_show_anim.PerformClick,
                  Sub(f)
                      Dim texts = DirectCast(f, frm_animation_path).dg.Elements.Cast(Of Crainiate.ERM4.Shape).Select(Function(e) e.Text.Replace(vbCrLf, " "))
                      ' The shapes come in pass-time order and end with one shape with no text.
                      Assert.Equal({"Porte 0 min", "Quai 15 min", "Parking 30 min", ""}, texts)
                      ' Closing the form ends its modal loop, so Answering returns.
                      f.Close()
                  End Sub)
    End Sub

    <Fact>
    Public Sub Importing_checkpoints_takes_the_ticked_ones_and_needs_one()
        Tags("Porte", "Quai", "Parking")
        Using f As New frm_t_import
            f.Show()
            ' With nothing ticked, the button shows a message, answered with OK, and the dialog
            ' keeps no result.
            Answering(AddressOf f.btn_valid.PerformClick, OK)
            Assert.Equal(DialogResult.None, f.DialogResult)
            ' Quai is ticked and then unticked, leaving only Parking.
            Tick(f.gv_tags, "Quai", "Parking", "Quai")
            f.btn_valid.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal("Parking", DirectCast(f._selTag.GetSelectedRow(0), DataRowView)("t_lib"))
            Assert.Equal(1, f._selTag.SelectedCount)
        End Using
    End Sub
    <Fact>
    Public Sub A_path_imported_in_the_itinerary_dialog_becomes_an_itinerary_of_its_own()
        Dim t = Tags("Porte", "Quai")
        ' Both paths pass the same two checkpoints.
        PathWith("Ronde nord", t, {0, 40})
        PathWith("Ronde sud", t, {0, 25})
        Using f As New frm_affect_it
            f.Show()
            Answering(AddressOf f.btn_add_paths.PerformClick,
                      Sub(d)
                          ' Position 1 is the south round.
                          DirectCast(d, frm_import_paths).bs_paths.Position = 1
                          Fill("btn_ok")(d)
                      End Sub)
        End Using
        Dim uc = Show(New uc_itinerary)
        Assert.Equal({"Ronde sud"}, Texts(uc.GridView1, "i_lib"))
        ' The new itinerary takes the path's name and holds that path at start 0.
        Assert.Equal({"Ronde sud 0"}, Texts(uc.GridView3, "p_lib", "p_start"))
    End Sub
    <Fact>
    Public Sub A_checkpoint_a_path_an_itinerary_and_an_event_saved_with_only_their_label_are_modified()
        Dim tags = Show(New uc_tags)
        ' Only the label is filled in each add dialog.
        Answering(AddressOf tags.DoAdd, Fill("ed_tag_lib", "Porte", "btn_valid"))
        Answering(AddressOf tags.DoModif, Fill("ed_tag_lib", "Porte nord", "btn_valid"))
        Dim paths = ShowPaths()
        Answering(AddressOf paths.DoAdd, Fill("ed_path_lib", "Ronde", "btn_valid"))
        ' Imported as an itinerary (the day types' dialog) while its description is still empty.
        Using f As New frm_affect_it
            f.Show()
            ' Imports the dialog's default selection, the only path, "Ronde".
            Answering(AddressOf f.btn_add_paths.PerformClick, Fill("btn_ok"))
        End Using
        ' Renamed after the import: the itinerary keeps the name "Ronde", but it lists its path
        ' under the new name.
        Answering(AddressOf paths.DoModif, Fill("ed_path_lib", "Ronde nord", "btn_valid"))
        Dim its = Show(New uc_itinerary)
        Answering(AddressOf its.DoAdd, Fill("ed_itinerary_lib", "Nuit", "btn_valid"))
        ' Position 1 is "Nuit", because the imported "Ronde" itinerary comes first.
        its.bs_itinerary.Position = 1
        Answering(AddressOf its.DoModif, Fill("ed_itinerary_lib", "Nuit d'hiver", "btn_valid"))
        Dim evts = Show(New uc_events)
        Answering(AddressOf evts.add_evts, Fill("ed_evt_lib", "Alarme", "btn_valid"))
        Answering(AddressOf evts.DoModif, Fill("ed_evt_lib", "Alarme incendie", "btn_valid"))

        Assert.Equal({"Porte nord"}, Texts(Show(New uc_tags).GridView1, "t_lib"))
        Assert.Equal({"Ronde nord"}, Texts(ShowPaths().GridView1, "p_lib"))
        its = Show(New uc_itinerary)
        Assert.Equal({"Ronde", "Nuit d'hiver"}, Texts(its.GridView1, "i_lib"))
        Assert.Equal({"Ronde nord"}, Texts(its.GridView3, "p_lib"))
        Assert.Equal({"Alarme incendie"}, Show(New uc_events).Ds_evnts.evts.Select(Function(r) r.ev_name))
    End Sub
End Class
