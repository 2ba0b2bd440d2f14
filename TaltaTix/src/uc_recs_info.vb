''' <summary>
''' The records panel (tab "Controleur de ronde"): the records of the last download, each typed as a
''' checkpoint ("tag"), an employee's badge ("emp") or "unknown", as uc_mac types them; the types go
''' into the database rows MacOper.exe wrote. The unknown numbers can be identified.
''' </summary>
Public Class uc_recs_info
    Public Property frm_main As frm_main

    Public Sub Init()
        gc_recs.DataSource = Ds_recs.rlx
    End Sub

    Public Sub SetTagType(ByVal rlx As PrireNo.ds_recs.rlxDataTable)
        Dim eid As Integer = 0 ' the guard whose badge was read last
        Dim tags As New PrireNo.ds_tags.tagsDataTable ' the checkpoints' labels, for the panel's Point de contrôle
        ta_tags.Fill(tags)
        For Each r In rlx
            r.t_id = 0
            If ta_emps.FindEmps(r.t_num) > 0 Then
                eid = ta_emps.GetEid(r.t_num)
                r.r_type = "emp"
            ElseIf ta_tags.FindTag(r.t_num) > 0 Then
                r.t_id = ta_tags.GetTid(r.t_num)
                r.t_lib = tags.First(Function(t) t.t_id = r.t_id).t_lib
                r.r_type = "tag"
            Else
                r.r_type = "unknown"
            End If
            r.e_id = eid
        Next
    End Sub

    ''' <summary>
    ''' The database rows of the same tag and time take the records' types.
    ''' </summary>
    Public Sub UpdateRlx(ByVal rlx As PrireNo.ds_recs.rlxDataTable)
        Dim db As New PrireNo.ds_recs.rlxDataTable
        ta_rlx.Fill(db)
        For Each d In db
            Dim r = rlx.FirstOrDefault(Function(x) x.t_num = d.t_num AndAlso x.r_dte = d.r_dte)
            If r IsNot Nothing Then d.e_id = r.e_id : d.t_id = r.t_id : d.r_type = r.r_type
        Next
        ta_rlx.Update(db)
    End Sub

    ''' <summary>
    ''' Shows the given records, or all the database holds when given Nothing.
    ''' </summary>
    Public Sub FillRecs(ByVal rlx As PrireNo.ds_recs.rlxDataTable)
        If rlx Is Nothing Then
            ta_rlx.Fill(Ds_recs.rlx)
        Else
            Ds_recs.rlx.Merge(rlx)
        End If
        gc_recs.DataSource = Ds_recs.rlx
    End Sub

    ''' <summary>
    ''' Each unknown number shown (or the one given) is identified as a checkpoint (frm_tag_identify defines it) or a
    ''' guard's badge (a new employee, frm_main.EmpAddFromUnk); the records are typed again.
    ''' </summary>
    Public Sub GetTagUnknown(Optional ByVal t_num As String = Nothing)
        Dim frm As New frm_tag_identify
        For Each num In Ds_recs.rlx.Where(Function(r) r.r_type = "unknown" AndAlso (t_num Is Nothing OrElse r.t_num = t_num)).Select(Function(r) CInt(r.t_num)).Distinct().ToList()
            Dim ask As New frm_tag_identfy
            ask.Text &= " " & num
            If ask.ShowDialog() = DialogResult.OK Then
                If ask.ed_type.EditValue = 2 Then frm_main.EmpAddFromUnk(num) Else frm.AddTagUnk(num)
            End If
        Next
        If frm.Ds_recs.tags_unk.Count > 0 Then frm.ShowDialog()
        SetTagType(Ds_recs.rlx)
        UpdateRlx(Ds_recs.rlx)
    End Sub
End Class
