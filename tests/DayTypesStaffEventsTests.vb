Imports System.IO
Imports PrireNo
Imports TaltaTix
Imports Xunit

''' <summary>Day types with their itineraries, departments, employees and events, through the program's
''' own forms and controls, on a copy of the shipped database.</summary>
<Collection("The program's settings")>
Public Class DayTypesStaffEventsTests
    Implements IDisposable

    Private ReadOnly _db As String = Path.GetTempFileName()

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms default instance to Nothing drops it, so the next test's day-type tab
        ' builds a new frm_affect_it after that test's own connection string is set.
        TaltaTix.My.MyProject.Forms.frm_affect_it = Nothing ' the day-type tab fills this default instance, whose adapter keeps its database
        File.Delete(_db)
    End Sub

    ''' <summary>Answers the modal dialogs the code opens, one step each in turn; a dialog left open
    ''' after its step, or with no step left, is cancelled, so no test waits on one.</summary>
    Private Shared Sub Answering(ByVal run As Action, ByVal ParamArray steps() As Action(Of Form))
        ' Steps are handed out in order. seen holds the dialogs already given a step. errors
        ' collects what a step throws, because the tick runs inside the dialog's message loop and
        ' is rethrown only after run returns.
        Dim q As New Queue(Of Action(Of Form))(steps), seen As New List(Of Form), errors As New List(Of Exception)
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing while ShowDialog pumps
        ' messages for the dialog that run opened.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The last open modal form is the dialog most recently shown, the
                               ' one the blocked code is waiting on.
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If f Is Nothing Then Return
                               ' Setting DialogResult closes a modal form and returns control to
                               ' its ShowDialog caller. A dialog left open after its step, for
                               ' example because its validation refused the input, is cancelled on
                               ' a later tick rather than given the next step.
                               If seen.Contains(f) OrElse q.Count = 0 Then f.DialogResult = DialogResult.Cancel : Return
                               ' The form is marked before its step runs, so a step that leaves it
                               ' open never makes it take a second step.
                               seen.Add(f)
                               Try
                                   q.Dequeue()(f)
                               Catch ex As Exception
                                   errors.Add(ex)
                                   ' A failing step still closes its dialog, so run can return and
                                   ' the error can be rethrown.
                                   f.DialogResult = DialogResult.Cancel
                               End Try
                           End Sub
        t.Start()
        Try
            run()
        Finally
            ' Stopped in Finally so the timer can't answer dialogs opened after this call, whether
            ' run returned or threw.
            t.Stop()
        End Try
        If errors.Count > 0 Then Throw errors(0)
        ' Every step must have been used. If the code opened fewer dialogs than steps given, for
        ' example two instead of three, one step stays queued and this fails.
        Assert.Empty(q)
    End Sub

    ''' <summary>
    ''' Closes the dialog with OK, as the delete confirmations below need.
    ''' </summary>
    Private Shared ReadOnly Confirm As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>
    ''' Fills frm_edit_dtype's label and description and validates it. A Nothing description reads
    ''' back as empty, as the "Dimanche " check further down shows.
    ''' </summary>
    Private Shared Function EditDtype(ByVal lib_ As String, ByVal desc As String) As Action(Of Form)
        Return Sub(f)
                   With DirectCast(f, frm_edit_dtype)
                       .ed_dtype_lib.EditValue = lib_
                       .ed_dtype_desc.EditValue = desc
                       .btn_valid.PerformClick()
                   End With
               End Sub
    End Function

    <Fact>
    Public Sub Day_types_are_added_modified_given_itineraries_and_deleted_with_them()
        ' An itinerary of one path of two checkpoints, 20 minutes long.
        Dim dp As New ds_paths, di As New ds_itinerary, dt As New ds_tags
        Dim ta_tags As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        ta_tags.Update(dt.tags.AddtagsRow("A", "11", ""))
        Dim ta_paths As New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        ta_paths.Update(dp.paths.AddpathsRow("Ronde", ""))
        Dim pid As Integer = ta_paths.getLast()
        Dim ta_p2t As New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
        ' Two checkpoints of the same tag at 0 and 20 minutes on the path "Ronde"; the itinerary
        ' below puts this path at offset 0, so one run lasts 20 minutes.
        ta_p2t.Update(dp.path2tags.Addpath2tagsRow(pid, ta_tags.getLast(), 0, 5, 1, "op0"))
        ta_p2t.Update(dp.path2tags.Addpath2tagsRow(pid, ta_tags.getLast(), 20, 5, 2, "op0"))
        Dim ta_it As New CRDal.ds_itineraryTableAdapters.itineraryTableAdapter
        ta_it.Update(di.itinerary.AdditineraryRow("Nuit", ""))
        Dim ta_i2p As New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
        ta_i2p.Update(di.it2paths.Addit2pathsRow(ta_it.getLast(), pid, 0))

        ' The main window's day-type tab, through its ribbon.
        Dim mf As frm_main = Nothing
        ' Opens a main window after login, clicks the day-type ribbon button and returns the tab's
        ' uc_dtype. mf is captured so the test clicks that window's buttons. Each call after a
        ' Close reads the day types from the database again.
        Dim show = Function()
                       mf = MainWindow()
                       Click(mf.bbtn_dtype)
                       Return mf.tp_dtype.Controls.OfType(Of uc_dtype)().Single()
                   End Function
        Dim u = show()
        ' Three dialogs in turn: two additions ("Semaine", "Dimanche"), then a modification of the
        ' first day type, which renames "Semaine" to "Semaine 5/7".
        Answering(Sub()
                      Click(mf.bbtn_add_dtype)
                      Click(mf.bbtn_add_dtype)
                      u.bs_dtype.Position = 0
                      Click(mf.bbtn_modif_dtype)
                  End Sub, EditDtype("Semaine", "lundi-vendredi"), EditDtype("Dimanche", Nothing), EditDtype("Semaine 5/7", "lundi-vendredi"))
        ' Two runs of the itinerary from 08:00, 10 minutes apart.
        Answering(Sub() u.btn_add_it.PerformClick(),
                  Sub(f)
                      ' Picks the last itinerary in the dialog's list, the "Nuit" added above, and
                      ' asks for a number of runs with a break between them.
                      With DirectCast(f, frm_affect_it)
                          .bs_itinerary.Position = .Ds_dtype.itinerary.Count - 1
                          .ed_start1.EditValue = Date.Today.AddHours(8)
                          .ed_nb_rep1.EditValue = 2
                          .ed_brk1.EditValue = Date.Today.AddMinutes(10)
                          .SimpleButton2.PerformClick()
                      End With
                  End Sub)
        ' Worked example: the first run starts at 08:00 and lasts 20 minutes, and the 10-minute
        ' break follows it. The second run therefore starts at 08:00 + 20 + 10 = 08:30.
        Assert.Equal({"08:00 Nuit", "08:30 Nuit"}, u.Ds_dtype.dt2itinerary1.Select(Function(r) Date.Today.AddMinutes(r.i_start).ToString("HH:mm") & " " & r.i_lib))
        ' The day type's id is kept to check, after it is deleted, that its itinerary links are
        ' gone from the database too.
        Dim week As Integer = u.Ds_dtype.dayType(0).dt_id
        ' From 10:00 to 14:16 with 10-minute breaks: eight runs fit, the last from 13:30; a ninth
        ' would end at 14:20.
        u.bs_dtype.Position = 1
        Answering(Sub() u.btn_add_it.PerformClick(),
                  Sub(f)
                      With DirectCast(f, frm_affect_it)
                          .bs_itinerary.Position = .Ds_dtype.itinerary.Count - 1
                          ' The date tab takes a start and an end time in place of a number of
                          ' runs.
                          .XtraTabControl2.SelectedTabPage = .tp_date
                          .ed_start2.EditValue = Date.Today.AddHours(10)
                          .ed_end2.EditValue = Date.Today.AddHours(14).AddMinutes(16)
                          .ed_brk2.EditValue = Date.Today.AddMinutes(10)
                          .SimpleButton2.PerformClick()
                      End With
                  End Sub)
        ' Only Dimanche's runs count here: the minimum is 10:00, not Semaine's 08:00. Each run
        ' starts 30 minutes after the previous one, so the eighth run is at 10:00 + 7 × 30 =
        ' 13:30.
        Assert.Equal({"10:00", "13:30"}, {u.Ds_dtype.dt2itinerary1.Min(Function(r) r.i_start), u.Ds_dtype.dt2itinerary1.Max(Function(r) r.i_start)}.Select(Function(m) Date.Today.AddMinutes(m).ToString("HH:mm")))
        u.bs_dtype.Position = 0
        mf.Close()

        u = show()
        Assert.Equal({"Semaine 5/7 lundi-vendredi", "Dimanche "}, u.Ds_dtype.dayType.Select(Function(r) r.dt_libelle & " " & r.Item("dt_desc").ToString))
        ' The reopened tab focuses the first day type, Semaine 5/7, and shows its two runs as read
        ' back from the database.
        Assert.Equal(2, u.Ds_dtype.dt2itinerary1.Count)
        ' Deletes the focused day type, Semaine 5/7, once the confirmation is answered OK.
        Answering(Sub() Click(mf.bbtn_del_dtype), Confirm)
        mf.Close()

        u = show()
        Assert.Equal({"Dimanche"}, u.Ds_dtype.dayType.Select(Function(r) r.dt_libelle))
        Dim links As New ds_dtype2
        ' Reads the deleted day type's links straight from the database, not from the tab.
        Call New CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter().FillByDid(links.dt2itinerary1, week)
        Assert.Empty(links.dt2itinerary1)
        mf.Close()
    End Sub

    ''' <summary>
    ''' Shows frm_deps modelessly, so no Answering is needed. It types the code, sets the label and
    ''' validates. The form is returned open: DialogResult stays None where validation refuses the
    ''' input, and CurrId gives the saved department's id for later calls.
    ''' </summary>
    Private Shared Function Dep(ByVal mode As frm_main.EdMode, ByVal code As Object, ByVal lib_ As String, Optional ByVal parent As Integer = 0, Optional ByVal id As Integer = 0) As frm_deps
        Dim frm As New frm_deps With {.EditMode = mode, .ParentId = parent, .CurrId = id}
        frm.Show()
        EditorTests.Type(frm.ed_code, CStr(code))
        frm.ed_lib.EditValue = lib_
        frm.btn_valid.PerformClick()
        Return frm
    End Function

    ''' <summary>
    ''' parent is a node key, "d" with a department id or "e" with an employee id, handed to
    ''' GuessParent. An employee added under "e" plus Ali's id ends up in Ali's department, as the
    ''' final check shows.
    ''' </summary>
    Private Shared Function Emp(ByVal mode As frm_main.EdMode, ByVal mat As Integer, ByVal lname As String, ByVal fname As String, Optional ByVal parent As String = "d0", Optional ByVal id As Integer = 0) As frm_emps
        Dim frm As New frm_emps With {.EditMode = mode, .CurrId = id}
        frm.GuessParent(parent)
        frm.Show()
        frm.ed_e_mat.EditValue = mat
        frm.ed_lname.EditValue = lname
        frm.ed_fname.EditValue = fname
        frm.btn_valid.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub Departments_and_employees_are_added_and_modified_and_the_rules_refuse_a_blank_name_and_a_used_matricule()
        ' frm_main opens frm_deps with EdMode.Add to create a department.
        Dim siege = Dep(frm_main.EdMode.Add, 1, "Siège")
        ' The department added first has no parent (0) and becomes the parent of "Accueil".
        Assert.Equal(DialogResult.OK, siege.DialogResult)
        Dim accueil = Dep(frm_main.EdMode.Add, 2, "Accueil", siege.CurrId)
        Assert.Equal(DialogResult.OK, Dep(frm_main.EdMode.Modif, 2, "Accueil nord", siege.CurrId, accueil.CurrId).DialogResult)
        ' Put under its own sub-department, a department keeps its parent.
        Assert.Equal(DialogResult.OK, Dep(frm_main.EdMode.Modif, 1, "Siège", accueil.CurrId, siege.CurrId).DialogResult)
        ' A blank label is refused, and the form stays open with no result.
        Assert.Equal(DialogResult.None, Dep(frm_main.EdMode.Add, 3, "").DialogResult)

        Dim ali = Emp(frm_main.EdMode.Add, 15, "Alaoui", "Ali", "d" & accueil.CurrId)
        Assert.Equal(DialogResult.OK, ali.DialogResult)
        ' Added with last and first names swapped, then corrected by the modification on the next
        ' line.
        Dim sara = Emp(frm_main.EdMode.Add, 16, "Sara", "Benali", "e" & ali.CurrId)
        Assert.Equal(DialogResult.OK, sara.DialogResult)
        Assert.Equal(DialogResult.OK, Emp(frm_main.EdMode.Modif, 16, "Benali", "Sara", "e" & sara.CurrId, sara.CurrId).DialogResult)
        ' A matricule already used, or 0, and a blank name are refused.
        Assert.Equal(DialogResult.None, Emp(frm_main.EdMode.Add, 15, "Idrissi", "Omar").DialogResult)
        Assert.Equal(DialogResult.None, Emp(frm_main.EdMode.Add, 0, "Idrissi", "Omar").DialogResult)
        Assert.Equal(DialogResult.None, Emp(frm_main.EdMode.Add, 17, "", "Omar").DialogResult)
        ' An employee keeps his own matricule on modification, but can't take another's.
        Assert.Equal(DialogResult.None, Emp(frm_main.EdMode.Modif, 15, "Benali", "Sara", "e" & sara.CurrId, sara.CurrId).DialogResult)

        Dim ds As New ds_emps
        Call New CRDal.ds_empsTableAdapters.depsTableAdapter().Fill(ds.deps)
        ' Siège's parent is still 0: the modification that put it under Accueil did not make it
        ' its own grandchild.
        Assert.Equal({"1 Siège 0", "2 Accueil nord " & siege.CurrId}, ds.deps.Select(Function(r) r.d_code & " " & r.d_lib & " " & r.d_pid))
        Call New CRDal.ds_empsTableAdapters.empsTableAdapter().Fill(ds.emps)
        Assert.Equal({"15 Alaoui Ali " & accueil.CurrId, "16 Benali Sara " & accueil.CurrId}, ds.emps.Select(Function(r) r.e_mat & " " & r.e_lname & " " & r.e_fname & " " & r.d_id))
        ' Dep and Emp leave their forms open, the refused ones included, so all open forms are
        ' closed here.
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : Next
    End Sub

    <Fact>
    Public Sub Events_are_added_on_a_unique_tag_modified_and_deleted()
        ' The unique event tags, from the events configuration (its keypad rows taken as made).
        Global.My.MySettings.Default.is_created = True
        ' The events configuration is shown modelessly; each tag is then added through its modal
        ' frm_edit_tevts.
        Dim cfg As New frm_evts_config
        cfg.Show()
        ' Each tag has a label and a number; they become positions 0 and 1 in frm_add_evt's tag
        ' list.
        For Each t In {New String() {"Incendie", "501"}, New String() {"Intrusion", "502"}}
            Answering(Sub() cfg.btn_add_tag.PerformClick(),
                      Sub(f)
                          With DirectCast(f, frm_edit_tevts)
                              .ed_tag_lib.EditValue = t(0)
                              .ed_tag_num.EditValue = t(1)
                              .btn_valid.PerformClick()
                          End With
                      End Sub)
        Next
        cfg.Close()

        ' Hosts uc_events in a bare form; each call loads the events from the database again.
        Dim show = Function()
                       Dim frm As New Form
                       Dim uc As New uc_events With {.Dock = DockStyle.Fill}
                       frm.Controls.Add(uc)
                       frm.Show()
                       Return uc
                   End Function
        ' tag is a position in the dialog's list of unique tags: 0 gives "Incendie 501", and 1
        ' gives "Intrusion 502".
        Dim evt = Function(name As String, tag As Integer) As Action(Of Form)
                      Return Sub(f)
                                 With DirectCast(f, frm_add_evt)
                                     .ed_evt_lib.EditValue = name
                                     .ed_evt_desc.EditValue = "ronde"
                                     .bs_t_evts.Position = tag
                                     .btn_valid.PerformClick()
                                 End With
                             End Sub
                  End Function
        Dim u = show()
        ' Two additions, then the second event (position 1, "Porte") is modified to "Porte forcée"
        ' on the same tag.
        Answering(Sub()
                      u.add_evts()
                      u.add_evts()
                      u.bs_evnts.Position = 1
                      u.DoModif()
                  End Sub, evt("Feu", 0), evt("Porte", 1), Sub(f)
                                                                  DirectCast(f, frm_add_evt).ed_evt_lib.EditValue = "Porte forcée"
                                                                  DirectCast(f, frm_add_evt).bs_t_evts.Position = 1
                                                                  DirectCast(f, frm_add_evt).btn_valid.PerformClick()
                                                              End Sub)
        u.FindForm.Close()
        u = show()
        ' Events made through this dialog read back with type "u"; the keypad event written below
        ' uses "c".
        Assert.Equal({"Feu Incendie 501 u", "Porte forcée Intrusion 502 u"}, u.Ds_evnts.evts.Select(Function(r) r.ev_name & " " & r.ev_comb & " " & r.ev_comb_num & " " & r.ev_type))
        ' Deletes the focused event, the first one ("Feu"), once the confirmation is answered OK.
        Answering(Sub() u.DoDel(), Confirm)
        u.FindForm.Close()
        u = show()
        Assert.Equal({"Porte forcée"}, u.Ds_evnts.evts.Select(Function(r) r.ev_name))
        u.FindForm.Close()

        ' A keypad event on keys 1 and 3 leaves room for a keypad of three keys, not of two.
        Call New CRDal.ds_evntsTableAdapters.evtsTableAdapter().Update(New ds_evnts().evts.AddevtsRow("Ronde", "", "1,3", "0,0", "c"))
        cfg = New frm_evts_config
        cfg.Show()
        cfg.tc.SelectedTabPage = cfg.tp_claviers
        ' The keypad is configured for three keys, then for two. Because a keypad event already
        ' uses key 3, it keeps three keys afterwards, as both checks below show.
        For Each keys In {3, 2}
            Answering(Sub() cfg.btn_config.PerformClick(),
                      Sub(f)
                          DirectCast(f, frm_clavier).ed_nb_tags.EditValue = keys
                          DirectCast(f, frm_clavier).btn_valid.PerformClick()
                      End Sub)
        Next
        Assert.Equal({"1", "2", "3"}, cfg.Ds_evnts.t_evts.Select(Function(r) r.t_evts_lib))
        Assert.Equal(3, cfg.tlp_tags.Controls.Count)
        cfg.Close()
    End Sub
    <Fact>
    Public Sub Time_rules_refuse_a_blank_time_a_start_not_after_the_minimum_and_a_zero_break()
        ' A time editor set to the given minutes after midnight, with tag in its Tag, as the rules
        ' read it.
        Dim at = Function(minutes As Integer, tag As Object)
                     Return New DevExpress.XtraEditors.TimeEdit With {.EditValue = Date.Today.AddMinutes(minutes), .Tag = tag}
                 End Function
        ' frm_affect_it puts the minimum start in the editor's Tag: -1 lets midnight pass.
        Assert.True(New ItineraryValidationRule(-1).Validate(at(0, -1), Nothing))
        ' The start must come strictly after the minimum: 60 against a minimum of 60 fails, and 61
        ' passes.
        Assert.False(New ItineraryValidationRule(60).Validate(at(60, 60), Nothing))
        Assert.True(New ItineraryValidationRule(60).Validate(at(61, 60), Nothing))
        ' An editor with no time set is refused.
        Assert.False(New ItineraryValidationRule(-1).Validate(New DevExpress.XtraEditors.TimeEdit With {.Tag = -1}, Nothing))
        ' A break of 0 minutes or none at all is refused; 10 minutes passes.
        Assert.False(New BreaktValidationRule().Validate(at(0, Nothing), Nothing))
        Assert.True(New BreaktValidationRule().Validate(at(10, Nothing), Nothing))
        Assert.False(New BreaktValidationRule().Validate(New DevExpress.XtraEditors.TimeEdit, Nothing))
    End Sub
    ''' <summary>The main window after the administrator's login, as Program starts it.</summary>
    Private Shared Function MainWindow() As frm_main
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(GetType(frm_main).Assembly.Location), "rpts")) ' as beside the program
        ' Logs in as "admin" with password "admin" through frm_users, using the users of the
        ' test's database copy.
        Dim login As New frm_users
        login.Show()
        login.ed_u_id.EditValue = login.ds.syrevan_user.Single(Function(u) u.u_name = "admin").u_id
        login.ed_psw.EditValue = "admin"
        login.btn_ok.PerformClick()
        Dim user As New UserManagementClass(CType(login.ed_u_id.EditValue, Int32), login.ds)
        ' The main window gets the login's users dataset and is loaded with DoLoad before it is
        ' shown.
        Dim mf As New frm_main With {.ds_users = login.ds}
        mf.DoLoad()
        mf.Show()
        Return mf
    End Function

    ''' <summary>
    ''' Runs BarItem's non-public PerformClick, as a ribbon click does, the same way
    ''' ChartsExportTests does.
    ''' </summary>
    Private Shared Sub Click(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    ''' <summary>
    ''' The badge tag is 100 plus the matricule: 15 gives "115", the unknown badge read in a later
    ''' test.
    ''' </summary>
    Private Shared Function EmpAnswer(ByVal lname As String, ByVal mat As Integer) As Action(Of Form)
        Return Sub(f)
                   With DirectCast(f, frm_emps)
                       .ed_e_mat.EditValue = mat
                       .ed_lname.EditValue = lname
                       .ed_fname.EditValue = "Ali"
                       .ed_tag.EditValue = CStr(100 + mat)
                       .btn_valid.PerformClick()
                   End With
               End Sub
    End Function

    ''' <summary>
    ''' Sets only the department label before validating.
    ''' </summary>
    Private Shared Function DepAnswer(ByVal name As String) As Action(Of Form)
        Return Sub(f)
                   DirectCast(f, frm_deps).ed_lib.EditValue = name
                   DirectCast(f, frm_deps).btn_valid.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Employees_are_added_modified_and_deleted_from_the_main_windows_tree()
        ' One department, then two employees. The modification acts on the focused employee, the
        ' second one, renaming it while it keeps its own matricule 16.
        Dim mf = MainWindow()
        Answering(Sub()
                      Click(mf.bbtn_deps_add)
                      Click(mf.bbtn_add_emps)
                      Click(mf.bbtn_add_emps)
                      Click(mf.bbtn_edit_emps)
                  End Sub, Sub(f)
                               With DirectCast(f, frm_deps)
                                   .ed_code.EditValue = 1
                                   .ed_lib.EditValue = "Siège"
                                   .btn_valid.PerformClick()
                               End With
                           End Sub, EmpAnswer("Alaoui", 15), EmpAnswer("Idrissi", 16), EmpAnswer("Idrissi-Benali", 16))
        Assert.Equal({"Siège", "Ali Alaoui", "Ali Idrissi-Benali"}, mf.Ds_emps.info.Select(Function(r) r.lib))
        ' Deletes the focused employee, "Ali Idrissi-Benali".
        Answering(Sub() Click(mf.bbtn_del_emps), Confirm)
        mf.Close()

        mf = MainWindow()
        Assert.Equal({"Siège", "Ali Alaoui"}, mf.Ds_emps.info.Select(Function(r) r.lib))
        ' The remaining employee hangs under Siège in the tree.
        Assert.Equal(mf.Ds_emps.info(0).id, mf.Ds_emps.info(1).pid)
        Answering(Sub() Click(mf.bbtn_deps_add), Sub(f)
                                                     With DirectCast(f, frm_deps)
                                                         .ed_code.EditValue = 2
                                                         .ed_lib.EditValue = "Annexe"
                                                         .btn_valid.PerformClick()
                                                     End With
                                                 End Sub)
        ' FindNode visits every node and keeps the one labelled "Annexe".
        Dim dep As New FindNode With {.Lib = "Annexe"} ' a department with no one in it can go
        mf.tr_deps.NodesIterator.DoOperation(dep)
        mf.tr_deps.SetFocusedNode(dep.Found)
        Answering(Sub() Click(mf.bbtn_deps_del), Confirm)
        ' Annexe is gone both from the tree and from the database.
        Assert.Equal({"Siège", "Ali Alaoui"}, mf.Ds_emps.info.Select(Function(r) r.lib))
        Dim deps As New PrireNo.ds_emps.depsDataTable
        Call New CRDal.ds_empsTableAdapters.depsTableAdapter().Fill(deps)
        Assert.Equal({"Siège"}, deps.Select(Function(r) r.d_lib))
        mf.Close()
    End Sub

    <Fact>
    Public Sub A_department_whose_last_sub_department_is_deleted_can_be_deleted_at_once()
        Dim mf = MainWindow()
        Answering(Sub()
                      Click(mf.bbtn_deps_add)
                      Click(mf.bbtn_deps_add)
                  End Sub, DepAnswer("Site"), DepAnswer("Poste"))
        ' "Poste" is focused before deletion, so Site loses its last sub-department.
        mf.tr_deps.SetFocusedNode(mf.tr_deps.FindNodeByFieldValue("lib", "Poste"))
        Answering(Sub() Click(mf.bbtn_deps_del), Confirm)
        Application.DoEvents()
        ' After the deletion, focus moves to Site, and its delete button is enabled straight away.
        Assert.Equal("Site", mf.tr_deps.FocusedNode("lib"))
        Assert.True(mf.bbtn_deps_del.Enabled)
        mf.Close()
    End Sub

    <Fact>
    Public Sub A_node_of_the_fill_before_the_top_department_was_deleted_given_back_to_the_tree_focuses_none()
        Dim mf = MainWindow()
        Answering(Sub() Click(mf.bbtn_deps_add), DepAnswer("Solo"))
        ' The tree list's first child is a Windows Forms TreeView; the node selected before the
        ' deletion is kept to hand back to it afterwards.
        Dim view = DirectCast(mf.tr_deps.Controls(0), TreeView), solo = view.SelectedNode
        Answering(Sub() Click(mf.bbtn_deps_del), Confirm)
        view.SelectedNode = solo ' as Mono's TreeView does when it gets the focus back with nothing selected
        Assert.Null(mf.tr_deps.FocusedNode)
        mf.Close()
    End Sub

    <Fact>
    Public Sub With_no_node_focused_after_the_top_department_is_deleted_the_employee_buttons_are_off()
        Dim mf = MainWindow()
        Answering(Sub()
                      mf.EmpAddFromUnk(115) ' an unknown badge read, with no department yet: a top-level employee
                      Click(mf.bbtn_deps_add)
                  End Sub, EmpAnswer("Alaoui", 15), DepAnswer("Solo"))
        ' Deleting "Solo" leaves only the top-level employee added from the badge.
        Answering(Sub() Click(mf.bbtn_deps_del), Confirm)
        Assert.Null(mf.tr_deps.FocusedNode)
        Assert.False(mf.bbtn_edit_emps.Enabled)
        Assert.False(mf.bbtn_del_emps.Enabled)
        mf.Close()
    End Sub

    Private Class FindNode
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
        ''' <summary>
        ''' Found stays Nothing when no node matches; if several match, the last one visited wins.
        ''' </summary>
        Public [Lib] As String, Found As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            If node.GetValue("lib").ToString() = [Lib] Then Found = node
        End Sub
    End Class

    <Fact>
    Public Sub An_unregistered_copy_offers_no_events_activation_and_hides_the_events_tab()
        Dim mf = MainWindow()
        ' lic_eval is not -1 in this copy, which the test treats as unregistered.
        Assert.NotEqual(-1, Global.My.MySettings.Default.lic_eval)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, mf.btn_actv_evt.Visibility)
        Assert.False(mf.tp_events.PageVisible)
        mf.Close()
    End Sub

    <Fact>
    Public Sub The_tree_refills_after_an_employee_is_added_with_a_top_level_department_focused()
        Dim ds As New ds_emps
        ' Two top-level departments are written to the database before the main window loads them.
        ds.deps.AdddepsRow(0, "1", "Nord") : ds.deps.AdddepsRow(0, "2", "Sud")
        Call New CRDal.ds_empsTableAdapters.depsTableAdapter().Update(ds.deps)
        Dim mf = MainWindow()
        Answering(Sub() Click(mf.bbtn_add_emps), Sub(f)
                                                     With DirectCast(f, frm_emps)
                                                         .ed_e_mat.EditValue = 15
                                                         .ed_lname.EditValue = "Alaoui"
                                                         .ed_fname.EditValue = "Ali"
                                                         .btn_valid.PerformClick()
                                                     End With
                                                 End Sub)
        ' After the tree refills, the new employee is focused.
        Assert.Equal("Ali Alaoui", mf.tr_deps.FocusedNode("lib"))
        mf.Close()
    End Sub

    <Fact>
    Public Sub A_top_level_department_modified_stays_top_level()
        Dim site = Dep(frm_main.EdMode.Add, 5, "Site Nord")
        ' Parent 0 is given on modification, and the department stays at the top with d_pid 0.
        Dep(frm_main.EdMode.Modif, 5, "Site Nord-Est", 0, site.CurrId)
        Dim deps As New ds_emps.depsDataTable
        Call New CRDal.ds_empsTableAdapters.depsTableAdapter().Fill(deps)
        Assert.Equal({"0 Site Nord-Est"}, deps.Select(Function(r) r.d_pid & " " & r.d_lib))
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : Next
    End Sub

    <Fact>
    Public Sub With_no_department_Modifier_and_Supprimer_are_greyed()
        Dim mf = MainWindow()
        ' The shipped database has no department, as the department check in the departments and
        ' employees test shows, so nothing is focused.
        Assert.False(mf.bbtn_deps_modif.Enabled OrElse mf.bbtn_deps_del.Enabled)
        mf.Close()
    End Sub
End Class
