Imports System.IO
Imports PrireNo
Imports TaltaTix
Imports Xunit

''' <summary>The table adapters against a copy of the shipped database, chosen as the program chooses it.</summary>
<Collection("The program's settings")>
Public Class TableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates the file, so the copy below overwrites it.
    ''' </summary>
    Private ReadOnly _db As String = Path.GetTempFileName()

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        ' The adapters read their connection from this shared setting, as they do in the program.
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_db)
    End Sub

    <Fact>
    Public Sub Tags_are_added_read_back_by_their_last_id_found_by_number_edited_and_deleted()
        Dim ds As New ds_tags
        Dim ta As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        Dim row = ds.tags.AddtagsRow("Porte", "1193046", "Entrée")
        ' Update inserts the row; its id is then taken from getLast, and AcceptChanges marks the
        ' row unchanged so setting the id is not written as an edit.
        ta.Update(row)
        row.t_id = ta.getLast()
        ds.tags.AcceptChanges()
        Dim tid As Integer = row.t_id
        ta.Update(ds.tags.AddtagsRow("Quai", "42", ""))
        ' Ids are consecutive here: the second tag's id is the first's plus one.
        Assert.Equal(row.t_id + 1, ta.getLast())
        ' FindTag gives 1 for a number present and 0 for one absent; GetTid gives the id, or
        ' Nothing when absent.
        Assert.Equal(1, ta.FindTag("1193046"))
        Assert.Equal(row.t_id, ta.GetTid("1193046"))
        Assert.Equal(0, ta.FindTag("7"))
        Assert.Null(ta.GetTid("7"))

        row.t_lib = "Porte nord"
        ' Only the changed row is written; Fill returns both tags in the order they were added.
        ta.Update(ds.tags)
        ta.Fill(ds.tags)
        Assert.Equal({"Porte nord", "Quai"}, ds.tags.Select(Function(r) r.t_lib))

        ' DoDel removes by id, leaving only the second tag.
        ta.DoDel(tid)
        ta.Fill(ds.tags)
        Assert.Equal("42", ds.tags.Single.t_num)
    End Sub

    <Fact>
    Public Sub Paths_keep_their_checkpoints_in_time_order_and_measure_their_length()
        Dim dt As New ds_tags
        Dim ta_tags As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        ta_tags.Update(dt.tags.AddtagsRow("A", "11", ""))
        ta_tags.Update(dt.tags.AddtagsRow("B", "22", ""))
        ' The two tags just added have consecutive ids, so a is the one before the last.
        Dim a As Integer = ta_tags.getLast() - 1, b As Integer = ta_tags.getLast()

        Dim ds As New ds_paths
        Dim ta_paths As New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        Dim p = ds.paths.AddpathsRow("Ronde", "")
        ta_paths.Update(p)
        ' Same pattern as for tags: id from getLast, then AcceptChanges so the rename below is the
        ' only edit written.
        p.p_id = ta_paths.getLast()
        ds.paths.AcceptChanges()
        Dim pid As Integer = p.p_id
        p.p_lib = "Ronde de nuit"
        ta_paths.Update(p)

        Dim ta_p2t As New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
        ' B goes in first at 30 minutes with order 2, A second at 0 minutes with order 1.
        ta_p2t.Update(ds.path2tags.Addpath2tagsRow(p.p_id, b, 30, 5, 2, "op0"))
        ta_p2t.Update(ds.path2tags.Addpath2tagsRow(p.p_id, a, 0, 5, 1, "op0"))
        ' Both adapters give 30 for due times 0 and 30.
        Assert.Equal(30, ta_p2t.getPathLength(p.p_id))
        Assert.Equal(30, ta_paths.getPathLength(p.p_id))
        ' CountT_id counts the path's checkpoints; FindTag gives 1 for a tag on a path.
        Assert.Equal(2, ta_p2t.CountT_id(p.p_id))
        Assert.Equal(1, ta_p2t.FindTag(a))

        Dim ta_p2t1 As New CRDal.ds_pathsTableAdapters.path2tags1TableAdapter
        ta_p2t1.FillByPid(ds.path2tags1, p.p_id)
        ' FillByPid returns A before B although B was inserted first, and joins each tag's label
        ' and number.
        Assert.Equal({"A", "B"}, ds.path2tags1.Select(Function(r) r.t_lib))
        Assert.Equal("11", ds.path2tags1(0).t_num)

        ' Row 1 of the ordered list is B; moving it to 45 minutes raises the length to 45.
        ta_p2t.UpdateDTime(45, p.p_id, ds.path2tags1(1).pt_id)
        Assert.Equal(45, ta_p2t.getPathLength(p.p_id))
        Dim ta_p2t2 As New CRDal.ds_pathsTableAdapters.path2tags2TableAdapter
        ta_p2t2.Fill(ds.path2tags2)
        Assert.Equal(45, ds.path2tags2.First.pt_dtime)

        ' DeleteTid removes only B, leaving A as the path's single checkpoint.
        ta_p2t.DeleteTid(p.p_id, ds.path2tags1(1).pt_id)
        ta_p2t.Fill(ds.path2tags)
        Assert.Equal(a, ds.path2tags.Single.t_id)
        ' DeleteByPid removes the rest, so the count falls to 0.
        ta_p2t2.DeleteByPid(p.p_id)
        Assert.Equal(0, ta_p2t.CountT_id(p.p_id))
        ta_p2t.Update(ds.path2tags.Addpath2tagsRow(p.p_id, a, 0, 5, 1, "op0"))
        ta_p2t.DeletePid(p.p_id)
        ' After DeletePid a path with no checkpoints has no length: Null, not 0.
        Assert.Null(ta_p2t.getPathLength(p.p_id))

        ta_paths.Fill(ds.paths)
        Assert.Equal("Ronde de nuit", ds.paths.Single.p_lib)
        ' The renamed path remains until DoDel removes it.
        ta_paths.DoDel(pid)
        ta_paths.Fill(ds.paths)
        Assert.Empty(ds.paths)
    End Sub

    <Fact>
    Public Sub Itineraries_hold_paths_by_start_and_day_types_hold_itineraries()
        Dim dsp As New ds_paths
        Dim ta_paths As New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        ta_paths.Update(dsp.paths.AddpathsRow("P1", "d1"))
        ta_paths.Update(dsp.paths.AddpathsRow("P2", "d2"))
        ' P2 is the last path added; P1's id is one less.
        Dim p2 As Integer = ta_paths.getLast()

        Dim dsd As New ds_dtype2
        Dim ta_it As New CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
        ta_it.Update(dsd.itinerary.AdditineraryRow("Nuit", ""))
        Dim iid As Integer = ta_it.getLast()

        Dim ds As New ds_itinerary
        Dim ta_i2p As New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
        ta_i2p.Update(ds.it2paths.Addit2pathsRow(iid, p2, 0))
        ' P2 starts the itinerary at 0 and P1 follows at 60.
        ta_i2p.Update(ds.it2paths.Addit2pathsRow(iid, p2 - 1, 60))
        Assert.Equal(2, ta_i2p.Count_p_id(iid))
        ' The last link added holds P1.
        Assert.Equal(p2 - 1, ta_i2p.getPathId(ta_i2p.getLastIT2Pid(iid)))
        Assert.Equal(60, ta_i2p.getLastPstart(iid))
        ' FindPstart gives 1 when the itinerary has a path at that start, 0 otherwise.
        Assert.Equal(1, ta_i2p.FindPstart(iid, 60))
        Assert.Equal(0, ta_i2p.FindPstart(iid, 30))

        Dim ta_i2p1 As New CRDal.ds_itineraryTableAdapters.it2paths1TableAdapter
        ta_i2p1.FillByIid(ds.it2paths1, iid)
        ' FillByIid lists paths by start: P2 at 0, then P1 at 60; moving P2 to 90 puts P1 first.
        Assert.Equal({"P2", "P1"}, ds.it2paths1.Select(Function(r) r.p_lib))
        ta_i2p.UpdatePstart(90, iid, ds.it2paths1(0).ip_id)
        ta_i2p1.FillByIid(ds.it2paths1, iid)
        Assert.Equal({"P1", "P2"}, ds.it2paths1.Select(Function(r) r.p_lib))
        ' Row 0 is now P1, so its link is the one deleted.
        ta_i2p.DeleteIT2Pid(ds.it2paths1(0).ip_id)
        Assert.Equal(1, ta_i2p.Count_p_id(iid))

        Dim ta_dt2 As New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter
        ' Day type 1 gets the itinerary at 1500 and at 480 minutes; FinIstart gives 1 for a start
        ' in use.
        ta_dt2.Update(dsd.dt2itinerary.Adddt2itineraryRow(1, iid, 1500))
        ta_dt2.Update(dsd.dt2itinerary.Adddt2itineraryRow(1, iid, 480))
        Assert.Equal(1, ta_dt2.FinIstart(1, 1500))
        Dim ta_dt21 As New CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
        ta_dt21.FillByDid(dsd.dt2itinerary1, 1)
        ' FillByDid lists them by start, 480 before 1500, with the itinerary's label.
        Assert.Equal({480, 1500}, dsd.dt2itinerary1.Select(Function(r) r.i_start))
        Assert.Equal("Nuit", dsd.dt2itinerary1(0).i_lib)

        Dim ta_itin As New CRDal.ds_itineraryTableAdapters.itineraryTableAdapter
        ta_itin.Fill(ds.itinerary)
        ' The itinerary adapters of two datasets read and write the same table: an edit through
        ' one is seen by the other.
        ds.itinerary(0).i_desc = "22h-6h"
        ta_itin.Update(ds.itinerary(0))
        ta_it.Fill(dsd.itinerary)
        Assert.Equal("22h-6h", dsd.itinerary.Single.i_desc)
        ' Links are deleted before the itinerary; afterwards neither remains.
        ta_i2p.DoDelIid(iid)
        ta_itin.DoDel(iid)
        Assert.Equal(0, ta_i2p.Count_p_id(iid))
        ta_itin.Fill(ds.itinerary)
        Assert.Empty(ds.itinerary)
    End Sub

    <Fact>
    Public Sub Departments_and_employees_make_the_tree_and_employees_are_found_by_badge_and_number()
        Dim ds As New ds_emps
        Dim ta_deps As New CRDal.ds_empsTableAdapters.depsTableAdapter
        ds.deps.AdddepsRow(0, "SEC", "Sécurité")
        ' The department is written, read back, its id taken from getLast and its renamed label
        ' written.
        ta_deps.Update(ds.deps)
        ta_deps.Fill(ds.deps)
        Dim did As Integer = ta_deps.getLast()
        ds.deps.Single.d_lib = "Sûreté"
        ta_deps.Update(ds.deps)

        Dim ta_emps As New CRDal.ds_empsTableAdapters.empsTableAdapter
        ' Department did, number 1001, badge "5566", active, and a two-byte photo.
        Dim e = ds.emps.AddempsRow(did, 1001, "Martin", "Paul", 1, "5566", New Byte() {1, 2})
        ta_emps.Update(e)
        e.e_id = ta_emps.getLast()
        ds.emps.AcceptChanges()
        Dim eid As Integer = e.e_id
        ' IsUnique counts employees with a number, 1 for 1001 and 0 for 1002; EditEmat returns the
        ' number itself.
        Assert.Equal(1, ta_emps.IsUnique(1001))
        Assert.Equal(0, ta_emps.IsUnique(1002))
        Assert.Equal(1001, ta_emps.EditEmat(1001))
        ' The badge finds the employee, its id and its department.
        Assert.Equal(1, ta_emps.FindEmps("5566"))
        Assert.Equal(e.e_id, ta_emps.GetEid("5566"))
        Assert.Equal(did, ta_emps.GetDID(e.e_id))
        e.e_mat = 1002
        ta_emps.Update(e)
        ' After the number changes to 1002, 1001 is free again.
        Assert.Equal(0, ta_emps.IsUnique(1001))
        ta_emps.Fill(ds.emps)
        ' The photo's bytes come back unchanged.
        Assert.Equal(New Byte() {1, 2}, ds.emps.Single.e_photo)

        Dim ta_info As New CRDal.ds_empsTableAdapters.infoTableAdapter
        ta_info.Fill(ds.info)
        ' Each info row is key, parent key, label and image: the department is "d" & id under "d0"
        ' with image 0, the employee "e" & id under its department, first name before last name,
        ' image 1.
        Assert.Equal({"d" & did, "d0", "Sûreté", "0"}, ds.info.Single(Function(r) r.img = 0).ItemArray.Select(Function(v) v.ToString))
        Assert.Equal({"e" & eid, "d" & did, "Paul Martin", "1"}, ds.info.Single(Function(r) r.img = 1).ItemArray.Select(Function(v) v.ToString))

        ta_emps.DoDel(eid)
        ta_deps.DoDelete(did)
        ta_info.Fill(ds.info)
        ' With both deleted the tree is empty.
        Assert.Empty(ds.info)
    End Sub

    <Fact>
    Public Sub Event_tags_are_split_into_keypad_and_single_ones_and_events_are_kept()
        Dim ds As New ds_evnts
        Dim ta As New CRDal.ds_evntsTableAdapters.t_evtsTableAdapter
        ' Three keypad tags of kind "c" labeled 1 to 3 and one single tag of kind "u" numbered
        ' 777.
        For i = 1 To 3
            ds.t_evts.Addt_evtsRow(CStr(i), "c", "0")
        Next
        ds.t_evts.Addt_evtsRow("Incendie", "u", "777")
        ta.Update(ds.t_evts)
        ' FillClavier returns only the keypad tags, FillUnique only the single one.
        ta.FillClavier(ds.t_evts)
        Assert.Equal({"1", "2", "3"}, ds.t_evts.Select(Function(r) r.t_evts_lib))
        ta.FillUnique(ds.t_evts)
        Dim u = ds.t_evts.Single
        Dim uid As Integer = u.t_evts_id
        ' GetLast gives the single tag's id, the last one added.
        Assert.Equal(uid, ta.GetLast())
        u.t_evts_num = "778"
        ta.Update(u)
        ' DoDeleteClavier removes the keypad tags only; the single one remains with its new
        ' number.
        ta.DoDeleteClavier()
        ta.Fill(ds.t_evts)
        Assert.Equal("778", ds.t_evts.Single.t_evts_num)
        ta.DoDel(uid)
        ta.Fill(ds.t_evts)
        Assert.Empty(ds.t_evts)

        Dim ta_evts As New CRDal.ds_evntsTableAdapters.evtsTableAdapter
        Dim ev = ds.evts.AddevtsRow("Ronde", "", "A,B", "11,22", "c")
        ta_evts.Update(ev)
        ' Id from GetLast, then AcceptChanges, so the description edit below is the only change
        ' written.
        ev.ev_id = ta_evts.GetLast()
        ds.evts.AcceptChanges()
        Dim evid As Integer = ev.ev_id
        ev.ev_desc = "complète"
        ta_evts.Update(ev)
        ta_evts.Fill(ds.evts)
        Assert.Equal("complète", ds.evts.Single.ev_desc)
        ta_evts.DoDel(evid)
        ta_evts.Fill(ds.evts)
        Assert.Empty(ds.evts)
    End Sub

    <Fact>
    Public Sub Reader_records_and_readings_are_stored_once_and_readings_show_their_tag()
        Dim dte As New Date(2024, 3, 5, 22, 15, 0)
        Dim mac As New ds_mac
        Dim ta_rec As New CRDal.ds_macTableAdapters.RecordsTableAdapter
        Dim rec = mac.Records.AddRecordsRow(1, dte, "1193046")
        ' FindRow counts records with that time and number: 0 before the insert, 1 after, 0 for a
        ' minute later.
        Assert.Equal(0, ta_rec.FindRow(dte, "1193046"))
        ta_rec.Update(rec)
        Assert.Equal(1, ta_rec.FindRow(dte, "1193046"))
        Assert.Equal(0, ta_rec.FindRow(dte.AddMinutes(1), "1193046"))
        ta_rec.Fill(mac.Records)
        ' The time comes back unchanged.
        Assert.Equal(dte, mac.Records.Single.r_dte)

        Dim dt As New ds_tags
        Dim ta_tags As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        ta_tags.Update(dt.tags.AddtagsRow("Porte", "1193046", ""))
        Dim ds As New ds_recs
        Dim ta_rlx As New CRDal.ds_recsTableAdapters.rlxTableAdapter
        Dim r = ds.rlx.NewrlxRow
        ' A reading starts unknown, with no employee or tag id.
        r.e_id = 0 : r.t_id = 0 : r.t_num = "1193046" : r.r_dte = dte : r.r_type = "unknown"
        ds.rlx.AddrlxRow(r)
        ta_rlx.Update(r)
        Assert.Equal(1, ta_rlx.FindRow(dte, "1193046"))
        ta_rlx.Fill(ds.rlx)
        ' It is then linked to the stored tag and typed tag; reading it back joins the tag's
        ' label.
        ds.rlx(0).t_id = ta_tags.getLast()
        ds.rlx(0).r_type = "tag"
        ta_rlx.Update(ds.rlx)
        ta_rlx.Fill(ds.rlx)
        Assert.Equal({"tag", "Porte"}, {ds.rlx.Single.r_type, ds.rlx.Single.t_lib})
    End Sub

    <Fact>
    Public Sub Plans_are_written_per_employee_and_day()
        Dim ds As New ds_pln
        Dim ta As New CRDal.ds_plnTableAdapters.plsTableAdapter
        ds.pls.AddplsRow(3, 1, New Date(2024, 3, 5))
        ds.pls.AddplsRow(3, 2, New Date(2024, 3, 6))
        ta.Update(ds.pls)
        ' Both plans for employee 3 come back in order, with their dates.
        ta.Fill(ds.pls)
        Assert.Equal({1, 2}, ds.pls.Select(Function(r) r.dt_id))
        Assert.Equal(New Date(2024, 3, 6), ds.pls(1).pl_date)
    End Sub

    <Fact>
    Public Sub The_administrator_logs_in_and_users_get_rights_boss_marks_and_are_deleted()
        ' The login form reads the users; the user chosen is then looked up by id.
        Dim ds As New ds_su
        Dim ta_user As New ds_suTableAdapters.syrevan_userTableAdapter
        ta_user.Fill(ds.syrevan_user)
        ' The shipped database holds an admin user; its stored u_psw value is checked as is.
        Dim admin = ds.syrevan_user.Single(Function(u) u.u_name = "admin")
        Assert.Equal("c6730133d5bd13d805371af32f0b00e9", admin.u_psw)
        ' The user looked up by id is a boss and carries its row.
        Dim um As New UserManagementClass(admin.u_id, SaveToSetting:=False)
        Assert.True(um.IsBoss)
        Assert.Equal("admin", um.UserInfoRow.u_name)

        ' The rights form adds a user with the next id, then sets the password from that id.
        Dim ur = ds.syrevan_user.Newsft_userRow
        ur.u_name = "garde" : ur.u_psw = "x" : ur.u_boss = 0
        ' GetLast gives Nothing with no users, so the first id is then 1.
        ur.u_id = ta_user.GetLast.GetValueOrDefault(0) + 1
        ds.syrevan_user.Addsft_userRow(ur)
        ta_user.Update(ur)
        ta_user.UpdatePsw("5ebe2294ecd0e0f08eab7690d2a6ee69", ur.u_id)
        Dim uid As Integer = ur.u_id
        Assert.Equal("5ebe2294ecd0e0f08eab7690d2a6ee69", ta_user.GetDataById(uid).Single.u_psw)
        ' With u_boss 0 the user is not a boss.
        Assert.False(ta_user.GetDataById(uid).Single.is_boss)
        ' SetBoss writes a value derived from the user's id, and the user then counts as a boss.
        ta_user.SetBoss((uid + 1) * 25 + 3, uid)
        Assert.True(New UserManagementClass(uid, SaveToSetting:=False).IsBoss)

        Dim ta_intrf As New ds_suTableAdapters.syrevan_intrfTableAdapter
        ta_intrf.Fill(ds.syrevan_intrf)
        Dim luir As New ds_su.syrevan_uiDataTable
        ' One rights row per interface entry, its view value derived from the ids and edit 0.
        For Each r In ds.syrevan_intrf
            Dim nr = luir.Newsft_uiRow
            nr.u_id = uid : nr.si_id = r.si_id
            nr.sui_view = uid * r.si_id * 3 - 19 : nr.sui_edit = 0
            luir.Addsft_uiRow(nr)
        Next
        Dim ta_ui As New ds_suTableAdapters.syrevan_uiTableAdapter
        ta_ui.Update(luir)
        ta_ui.FillBy(ds.syrevan_ui, uid)
        ' FillBy joins each right with its entry's label, in the entries' order; each can be
        ' viewed and none edited.
        Assert.Equal(ds.syrevan_intrf.Select(Function(r) r.si_lib), ds.syrevan_ui.Select(Function(r) r.si_lib))
        Assert.All(ds.syrevan_ui, Sub(r) Assert.True(r.can_view AndAlso Not r.can_edit))

        ' The user, its rights and its log entries are deleted; it has logged nothing, so
        ' DeleteUserId deletes 0 rows.
        ta_user.DoDelete(uid)
        ta_ui.DeleteUser(uid)
        Assert.Equal(0, New ds_suTableAdapters.syrevan_oplogsTableAdapter().DeleteUserId(uid))
        ta_ui.FillBy(ds.syrevan_ui, uid)
        Assert.Empty(ds.syrevan_ui)
        Assert.Empty(ta_user.GetDataById(uid))
    End Sub
End Class
