Imports System.Data.OleDb
Imports PrireNo
Imports PrireNo.ds_pln

''' <summary>
''' The main window's planning tab: the day types planned for the employees checked in the tree,
''' their assignment (fast: frm_dt_add_fast, advanced: the uc_pln wizard) and deletion; and the
''' planned visits (pls_det) that the results calculation compares with the readings.
''' </summary>
Public Class uc_pls

    Public Property frm_main As frm_main
    Public Property Ids As New List(Of String)
    Private _sdate As Date = Date.Today
    Private _edate As Date = Date.Today

    Public Sub FillPlnDatatable(ByVal ids As List(Of String))
        Me.Ids = ids
        If frm_main IsNot Nothing Then ShowPlanning(frm_main.bed_sdate.EditValue, frm_main.bed_edate.EditValue) Else ShowPlanning(_sdate, _edate)
    End Sub

    Public Sub ShowPlanning(ByVal sdate As Date, ByVal edate As Date)
        _sdate = sdate : _edate = edate
        Fill(ds.plx, "SELECT pls.pl_id, pls.e_id, emps.e_mat, emps.e_lname, emps.e_fname, pls.pl_date, pls.dt_id, daytype.dt_libelle, daytype.dt_color " &
            "FROM (pls INNER JOIN emps ON pls.e_id = emps.e_id) LEFT JOIN daytype ON pls.dt_id = daytype.dt_id " &
            "WHERE pls.e_id IN(#) AND pls.pl_date BETWEEN ? AND ? ORDER BY emps.e_lname, pls.pl_date", sdate.Date, edate.Date)
    End Sub

    Public Sub DoAffectFast()
        Using frm As New frm_dt_add_fast With {.Ids = Ids}
            If frm.ShowDialog() = DialogResult.OK Then ShowPlanning(_sdate, _edate)
        End Using
    End Sub

    Public Sub DoAffectAdvanced()
        Using frm As New uc_pln(Ids)
            If frm.ShowDialog() = DialogResult.OK Then ShowPlanning(_sdate, _edate)
        End Using
    End Sub

    ''' <summary>Deletes the planned days ticked in the grid.</summary>
    Public Sub DoDelSelection()
        Dim sel = ds.plx.Where(Function(r) Not r.Isplx_checkNull AndAlso r.plx_check).ToList()
        If sel.Count = 0 OrElse DevExpress.XtraEditors.XtraMessageBox.Show("Supprimer les jours sélectionnés du planning ?", "Planning", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Using cn As New OleDbConnection(My.Settings.conn), cmd As New OleDbCommand("DELETE FROM pls WHERE pl_id = ?", cn)
            cn.Open()
            cmd.Parameters.Add("pl_id", OleDbType.Integer)
            For Each r In sel
                cmd.Parameters(0).Value = r.pl_id
                cmd.ExecuteNonQuery()
            Next
        End Using
        ShowPlanning(_sdate, _edate)
    End Sub

    ''' <summary>
    ''' The planned visits of the employees (Ids) from d1 to d2, into ds.pls_det: each planned day's
    ''' itineraries (starting i_start minutes after midnight), their paths (p_start minutes after the
    ''' itinerary) and their checkpoints (pt_dtime minutes after the path), due at t_time within
    ''' pt_tol minutes (t_stime to t_etime). Each itinerary of a day is an i_info row, from its start
    ''' (i_dstart) to its last checkpoint's window end (i_dend); names and colours come from dt, tags
    ''' and plx_emps, as the dataset's expressions read them.
    ''' </summary>
    Public Sub AfficheDetails(ByVal ds As ds_pln, ByVal d1 As Date, ByVal d2 As Date)
        ds.pls_det.Clear() : ds.i_info.Clear()
        Fill(ds.dt, "SELECT dt_id, dt_libelle AS dt_lib, dt_desc, dt_color FROM daytype")
        Fill(ds.tags, "SELECT t_id, t_lib, t_num, t_desc FROM tags")
        Fill(ds.plx_emps, "SELECT e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag FROM emps WHERE e_id IN(#)")
        Fill(ds.pls_det, "SELECT pls.e_id, pls.dt_id, pls.pl_date, dt2itinerary.i_start, it2paths.p_start, path2tags.pt_dtime, path2tags.t_id, " &
            "path2tags.pt_tol, path2tags.pt_option, path2tags.pt_order, daytype.dt_libelle, dt2itinerary.i_id, itinerary.i_lib, dt2itinerary.dt2it_id AS ii_id " &
            "FROM ((((pls INNER JOIN daytype ON pls.dt_id = daytype.dt_id) INNER JOIN dt2itinerary ON pls.dt_id = dt2itinerary.dt_id) " &
            "INNER JOIN itinerary ON dt2itinerary.i_id = itinerary.i_id) INNER JOIN it2paths ON dt2itinerary.i_id = it2paths.i_id) " &
            "INNER JOIN path2tags ON it2paths.p_id = path2tags.p_id WHERE pls.e_id IN(#) AND pls.pl_date BETWEEN ? AND ? " &
            "ORDER BY pls.e_id, pls.pl_date, dt2itinerary.i_start, it2paths.p_start, path2tags.pt_order", d1.Date, d2.Date)
        For Each it In ds.pls_det.GroupBy(Function(r) New With {Key r.e_id, Key r.pl_date, Key r.ii_id}).ToList()
            Dim i_dstart As Date = it.First.pl_date.Date.AddMinutes(it.First.i_start)
            Dim i_dend As Date = it.Max(Function(r) i_dstart.AddMinutes(CInt(r.p_start) + CInt(r.pt_dtime) + r.pt_tol))
            Dim ii_id As Integer = ds.i_info.Count + 1
            ds.i_info.Addi_infoRow(ii_id, Nothing, 0, i_dstart, i_dend)
            For Each r In it
                r.ii_id = ii_id
                r.i_end = r.i_start + CInt(i_dend.Subtract(i_dstart).TotalMinutes)
                r.t_time = i_dstart.AddMinutes(CInt(r.p_start) + CInt(r.pt_dtime))
                r.t_stime = r.t_time.AddMinutes(-r.pt_tol)
                r.t_etime = r.t_time.AddMinutes(r.pt_tol)
            Next
        Next
        ds.AcceptChanges()
    End Sub

    ''' <summary>Fills a table from the query, where # stands for the employees (Ids) and each ? for a date.</summary>
    Private Sub Fill(ByVal t As DataTable, ByVal sql As String, ByVal ParamArray dates() As Object)
        Dim da As New OleDbDataAdapter("", My.Settings.conn)
        da.SelectCommand.CommandText = sql.Replace("#", uc_pln.IdsIn(da.SelectCommand, Ids))
        For Each d In dates : da.SelectCommand.Parameters.Add("d", OleDbType.Date).Value = d : Next
        t.Clear()
        da.Fill(t)
    End Sub
End Class
