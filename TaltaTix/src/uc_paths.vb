' Lets a user manage paths and the tags placed along each one, keeping a grid, a chart and the
' database in step. The path list is navigated through bs_paths. Each position change, add, edit
' or delete reruns Path2tags, which refills the dd table with the selected path's tags from the
' database; DrawTags then redraws the chart from dd. Tag times are stored per link row in
' path2tags, and deleting a tag can shift the following times through refrechDtime, which writes
' each new time back row by row. Display handlers turn zero times, tag labels and negative chart
' arguments into the text shown.
Imports PrireNo
Imports CRDal.ds_pathsTableAdapters
Imports DevExpress.XtraEditors
Imports System.Linq
Partial Public Class uc_paths

    Private Sub uc_paths_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Shows both time columns in minutes but blanks a zero for rows whose pt_option is op1, op2 or
    ''' op3; op0 rows and any other option always show the number. For pt_dtime the first row
    ''' (handle 0) is exempt and keeps "0 minutes ", while pt_tol has no such exemption. For
    ''' example, row 2 with op2 and value 0 shows " ", but row 0 with op2 and value 0 shows "0
    ''' minutes ".
    ''' </summary>
    Private Sub gv_dt2it_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_p2tags.CustomColumnDisplayText
        If e.Column.FieldName = "pt_dtime" Then
            If Not e.RowHandle = 0 Then
                If e.Value = 0 And (gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op1" Or gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op2" Or gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op3") Then
                    e.DisplayText = " "
                Else
                    e.DisplayText = e.Value & " minutes "
                End If
            Else
                e.DisplayText = e.Value & " minutes "
            End If
        End If
        If e.Column.FieldName = "pt_tol" Then
            If e.Value = 0 And (gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op1" Or gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op2" Or gv_p2tags.GetRowCellValue(e.RowHandle, "pt_option") = "op3") Then
                e.DisplayText = " "
            Else
                e.DisplayText = e.Value & " minutes "
            End If

        End If
    End Sub
    ''' <summary>
    ''' Edits the path at bs_paths.Position. That position is used directly as an index into
    ''' Ds_paths.paths, so both must list rows in the same order. The dialog is filled from p_lib
    ''' and p_desc, and nothing is written unless it returns OK.
    ''' </summary>
    Public Sub DoModif()
        If Ds_paths.paths.Count > 0 Then
            Dim f As New frm_path_edit
            Dim r As ds_paths.pathsRow = Ds_paths.paths(bs_paths.Position)
            Dim posid As Integer
            With r
                f.ed_path_lib.EditValue = .p_lib
                f.ed_path_desc.EditValue = .p_desc
                If Not bs_paths.Current Is Nothing Then
                    If bs_paths.Position <= Ds_paths.paths.Count - 1 Then
                        posid = Ds_paths.paths.ElementAt(bs_paths.Position).p_id
                    End If
                End If

            End With
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Form2Row copies the dialog back into the row and Update writes it. AcceptChanges
                ' then clears the row's Modified state so a later Update does not send it again,
                ' and AffichePathTag reloads the tags and chart.
                f.Form2Row(r)
                Me.ta_paths.Update(r)
                Ds_paths.paths.AcceptChanges()
                AffichePathTag()
            End If
        End If

    End Sub
    Public Sub DoAdd()
        Dim f As New frm_path_edit
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim r As ds_paths.pathsRow = Ds_paths.paths.NewpathsRow
            f.Form2Row(r)
            Ds_paths.paths.AddpathsRow(r)
            ' Update must insert the row before getLast is called, so the new id is read only once
            ' the insert has reached the database. Setting p_id changes the row again, and
            ' AcceptChanges then marks it unchanged so that assignment is never sent as an update.
            ta_paths.Update(r)
            r.p_id = ta_paths.getLast
            Ds_paths.paths.AcceptChanges()
            AffichePathTag()
        End If
    End Sub
    Public Sub DoDel()
        If Ds_paths.paths.Count > 0 Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                ' Link rows in path2tags are deleted for the path before the path itself, so no
                ' link is left pointing at a removed p_id. Both deletes go straight to the
                ' database.
                ta_path2tags.DeletePid(Ds_paths.paths(bs_paths.Position).p_id)
                ta_paths.DoDel(Ds_paths.paths(bs_paths.Position).p_id)
                ' RemoveCurrent marks the in-memory row deleted, and AcceptChanges drops it
                ' without a second delete being sent through an adapter.
                bs_paths.RemoveCurrent()
                bs_paths.EndEdit()
                Ds_paths.AcceptChanges()
                AffichePathTag()
            End If
        End If

    End Sub
    Public Sub AffichePathTag()
        Path2tags()
    End Sub
    Public Sub Path2tags()

        ' OleDb binds ? placeholders by position, so the name "p4" given to the parameter has no
        ' effect on which value is used. Rows come back sorted by time, then pt_order, which is
        ' the order DrawTags and refrechDtime rely on when they walk dd by index.
        Dim str As String = "SELECT path2tags.pt_id, path2tags.p_id, path2tags.t_id, path2tags.pt_dtime,path2tags.pt_tol,path2tags.pt_order,path2tags.pt_option ,tags.t_lib, tags.t_num  FROM path2tags INNER JOIN tags ON path2tags.t_id = tags.t_id Where path2tags.p_id = ? Order by path2tags.pt_dtime, path2tags.pt_order "
        Dim da As New System.Data.OleDb.OleDbDataAdapter(str, My.Settings.conn)
        With da.SelectCommand.Parameters
            If bs_paths.Position >= 0 Then ' (Mono reports a refill's position -1 while the rows are in, where Current throws)
                .Add("p4", Data.OleDb.OleDbType.Integer).Value = Ds_paths.paths(bs_paths.Position).p_id
            Else
                ' With no selected path, the query filters on p_id 0.
                .Add("p4", Data.OleDb.OleDbType.Integer).Value = 0
            End If

        End With
        ' dd is cleared before Fill so it holds only the selected path's rows, and DrawTags runs
        ' on that fresh data.
        Ds_paths.dd.Clear()
        da.Fill(Ds_paths.dd)
        DrawTags()
    End Sub
    ''' <summary>
    ''' Rebuilds the single chart series from dd. Each tag gets a labelled point with value 5,
    ''' usually paired with an argument-only point at the same argument. op0 rows sit at their time.
    ''' op1 and op2 rows put the first tag at its time and later ones at argument -(i+1), which the
    ''' axis label handler hides. For example, four op1 rows at times 0, 10, 20 and 30 give
    ''' arguments 0 (labelled " début de la route "), 0, -1 (first tag), -1, -2, -2, -3, -3, -4, -4,
    ''' then 30 labelled " fin de la route ".
    ''' </summary>
    Private Sub DrawTags()
        Me.ch_control.Series(0).Points.Clear()

        If bs_paths.Position >= 0 Then ' (Mono reports a refill's position -1 while the rows are in, where Current throws)
            For i As Integer = 0 To Ds_paths.dd.Count - 1
                Dim dr As ds_paths.ddRow
                dr = Ds_paths.dd(i)
                Dim p4, p3, p5, p6, p7, p8, p1, p2 As DevExpress.XtraCharts.SeriesPoint
                If dr.pt_option = "op1" Then
                    If i = 0 Then
                        p4 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                        p4.Tag = " début de la route "
                        ch_control.Series(0).Points.Add(p4)
                        p1 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime)
                        ch_control.Series(0).Points.Add(p1)
                        p6 = New DevExpress.XtraCharts.SeriesPoint(-1, 5)
                        p6.Tag = dr.t_lib
                        ch_control.Series(0).Points.Add(p6)
                        p3 = New DevExpress.XtraCharts.SeriesPoint(-1)
                        ch_control.Series(0).Points.Add(p3)
                    Else
                        If i = Ds_paths.dd.Count - 1 Then
                            p7 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1), 5)
                            p7.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p7)
                            p6 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1))
                            ch_control.Series(0).Points.Add(p6)
                            p8 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                            p8.Tag = " fin de la route "
                            ch_control.Series(0).Points.Add(p8)
                        Else
                            p7 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1), 5)
                            p7.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p7)
                            p6 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1))
                            ch_control.Series(0).Points.Add(p6)
                        End If
                    End If

                End If
                If dr.pt_option = "op2" Then
                    If i = 0 Then
                        p4 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                        p4.Tag = dr.t_lib
                        ch_control.Series(0).Points.Add(p4)
                        p2 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime)
                        ch_control.Series(0).Points.Add(p2)
                    Else
                        If i = Ds_paths.dd.Count - 1 Then
                            p7 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1), 5)
                            p7.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p7)
                            p6 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1))
                            ch_control.Series(0).Points.Add(p6)
                            p8 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                            p8.Tag = " fin de la route "
                            ch_control.Series(0).Points.Add(p8)
                        Else
                            p7 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1), 5)
                            p7.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p7)
                            p6 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1))
                            ch_control.Series(0).Points.Add(p6)

                        End If
                    End If
                End If
                ' op3 differs: its last row gets a single labelled point at its own time with no
                ' closing marker, and it never adds start or end labels.
                If dr.pt_option = "op3" Then
                    If i = 0 Then
                        p4 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                        p4.Tag = dr.t_lib
                        ch_control.Series(0).Points.Add(p4)
                        p3 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime)
                        ch_control.Series(0).Points.Add(p3)

                    Else
                        If i = Ds_paths.dd.Count - 1 Then
                            p5 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                            p5.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p5)

                        Else
                            p6 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1), 5)
                            p6.Tag = dr.t_lib
                            ch_control.Series(0).Points.Add(p6)
                            p7 = New DevExpress.XtraCharts.SeriesPoint(-(i + 1))
                            ch_control.Series(0).Points.Add(p7)
                        End If
                    End If
                End If
                If dr.pt_option = "op0" Then
                    p2 = New DevExpress.XtraCharts.SeriesPoint(dr.pt_dtime, 5)
                    p2.Tag = dr.t_lib
                    ch_control.Series(0).Points.Add(p2)
                End If
            Next
            ' The series is named after the selected path, or " " when nothing is selected.
            ch_control.Series(0).Name = Ds_paths.paths(bs_paths.Position).p_lib
        Else
            ch_control.Series(0).Name = " "
        End If

    End Sub

    ''' <summary>
    ''' Gives the row at pos the time old_dtime and moves every later row so the gaps between
    ''' consecutive rows stay as they were, writing each new time to the database. debt holds the
    ''' previous row's time from before it was moved. For example, times 10, 15 and 25 with pos 0
    ''' and old_dtime 5 become 5, then 10 (5+15-10), then 20 (10+25-15). pos must be a valid index
    ''' of dd whenever dd has rows.
    ''' </summary>
    Public Sub refrechDtime(ByVal p_id As Integer, ByVal old_dtime As Integer, ByVal pos As Integer)
        If Ds_paths.dd.Count > 0 Then
            Dim debt1 As Integer = Ds_paths.dd(0).pt_dtime
            Dim l As Integer = Ds_paths.dd.Count
            Dim debt As Integer = Ds_paths.dd(pos).pt_dtime
            Ds_paths.dd(pos).pt_dtime = old_dtime
            ta_path2tags.UpdateDTime(old_dtime, p_id, Ds_paths.dd(pos).pt_id)
            For i As Integer = pos + 1 To Ds_paths.dd.Count - 1
                Dim debt2 As Integer = Ds_paths.dd(i).pt_dtime
                Ds_paths.dd(i).pt_dtime = Ds_paths.dd(i - 1).pt_dtime + (Ds_paths.dd(i).pt_dtime - debt)
                ta_path2tags.UpdateDTime(Ds_paths.dd(i).pt_dtime, p_id, Ds_paths.dd(i).pt_id)
                If pos = Ds_paths.dd.Count - 1 Then
                    Exit For
                End If
                debt = debt2
            Next
        End If

    End Sub
    ''' <summary>
    ''' AcceptChanges marks every pending change in the whole dataset as committed before the tag
    ''' list is cleared and refilled from the database.
    ''' </summary>
    Public Sub tagRefrech()
        Ds_paths.AcceptChanges()
        Ds_paths.tags.Clear()
        Me.ta_tags.Fill(Ds_paths.tags)


    End Sub
    ''' <summary>
    ''' Unlike tagRefrech, path2tags is filled without being cleared first.
    ''' </summary>
    Public Sub path2tagRefrech()
        Ds_paths.AcceptChanges()
        Me.ta_path2tags.Fill(Ds_paths.path2tags)
    End Sub
    Private Sub ch_control_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles ch_control.CustomDrawSeriesPoint
        ' Points that have no Tag get no label text.
        e.LabelText = e.SeriesPoint.Tag
    End Sub
    ''' <summary>
    ''' Selecting another path reloads its tags and chart.
    ''' </summary>
    Private Sub bs_paths_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_paths.PositionChanged
        Path2tags()
    End Sub
    ''' <summary>
    ''' Adds the tag selected in bs_tags to the selected path through frm_path_tags. isFirstTag is
    ''' set only when the path has no tags yet. On OK the dialog saves for the current p_id and the
    ''' tag list is reloaded.
    ''' </summary>
    Private Sub btn_add_tag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Ds_paths.paths.Count > 0 Then
            If Ds_paths.tags.Count > 0 Then
                Dim f As frm_path_tags = New frm_path_tags
                f.position = bs_tags.Position

                f.t_id = Ds_paths.tags.Item(bs_tags.Position).t_id
                f.p_id = Ds_paths.paths.Item(bs_paths.Position).p_id
                If Ds_paths.dd.Count = 0 Then
                    f.isFirstTag = True
                End If
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    f.saveData(Ds_paths.paths.Item(bs_paths.Position).p_id)
                    Path2tags()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the first tag's pt_option, or "" for a path with no tags, to intialiseWithOption, then
    ''' reloads on OK. If there is no current path, only p_id is set to -1 and no dialog is shown.
    ''' </summary>
    Private Sub btn_add_tag_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_tag.Click
        If Ds_paths.paths.Count > 0 Then
            Dim f As frm_affect_tags = New frm_affect_tags
            If Not bs_paths.Current Is Nothing Then
                f.p_id = Ds_paths.paths.Item(bs_paths.Position).p_id
                If Ds_paths.dd.Count > 0 Then
                    f.intialiseWithOption(Ds_paths.dd(0).pt_option)
                Else
                    f.intialiseWithOption("")
                End If
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Path2tags()
                End If
            Else
                f.p_id = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deleting the first tag always shifts the rest: after reload, the next tag takes the deleted
    ''' tag's time and the others keep their gaps. For example, times 0, 10, 15 and 25 with 0
    ''' deleted become 0, 5, 15. Deleting the last tag shifts nothing, and for a middle tag the user
    ''' chooses. With a single tag the first branch runs, and refrechDtime returns at once because
    ''' the reloaded dd is empty.
    ''' </summary>
    Private Sub btn_del_tag_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del_tag.Click

        If Not bs_dd.Current Is Nothing Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                If bs_dd.Position = 0 Then
                    ' The time is read before the delete. dd is then reloaded so refrechDtime
                    ' works on the remaining rows only.
                    Dim oldDtime As Integer = Ds_paths.dd.Item(bs_dd.Position).pt_dtime
                    ta_path2tags.DeleteTid(Ds_paths.paths.Item(bs_paths.Position).p_id, Ds_paths.dd.Item(bs_dd.Position).pt_id)
                    AffichePathTag()
                    refrechDtime(Ds_paths.paths.Item(bs_paths.Position).p_id, oldDtime, 0)

                ElseIf bs_dd.Position = Ds_paths.dd.Count - 1 Then
                    ta_path2tags.DeleteTid(Ds_paths.paths.Item(bs_paths.Position).p_id, Ds_paths.dd.Item(bs_dd.Position).pt_id)
                Else
                    If XtraMessageBox.Show("Voulez vous décalez les temps du passage ", "Décalage du temps de passage ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' pos is kept before the delete. After reload, the row that followed the
                        ' deleted one sits at that same index and takes the deleted row's time.
                        Dim oldDtime As Integer = Ds_paths.dd.Item(bs_dd.Position).pt_dtime
                        Dim pos As Integer = bs_dd.Position
                        ta_path2tags.DeleteTid(Ds_paths.paths.Item(bs_paths.Position).p_id, Ds_paths.dd.Item(bs_dd.Position).pt_id)
                        AffichePathTag()
                        refrechDtime(Ds_paths.paths.Item(bs_paths.Position).p_id, oldDtime, pos)
                    Else
                        ta_path2tags.DeleteTid(Ds_paths.paths.Item(bs_paths.Position).p_id, Ds_paths.dd.Item(bs_dd.Position).pt_id)
                    End If
                End If
            End If
        End If
        ' Runs on every path through the handler, including cancel, so the grid and chart show the
        ' database state afterwards.
        AffichePathTag()
    End Sub

    ''' <summary>
    ''' Negative arguments are the placeholder slots from DrawTags and get no text, except -2, the
    ''' second tag's slot, which shows the space-padded "Ordre aléatoire" text. Non-negative
    ''' arguments are read as minutes.
    ''' </summary>
    Private Sub ch_control_CustomDrawAxisLabel(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawAxisLabelEventArgs) Handles ch_control.CustomDrawAxisLabel
        If e.Item.AxisValue.ToString = "" Then Exit Sub

        If e.Item.AxisValue.ToString() = "-2" Then
            e.Item.Text = "                                      Ordre aléatoire "
        ElseIf e.Item.AxisValue.ToString.StartsWith("-") Then
            e.Item.Text = ""
        Else
            e.Item.Text = e.Item.AxisValue & " Minutes "
        End If

    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The animation dialog opens only for a selected path that has at least one tag.
    ''' </summary>
    Private Sub btn_show_anim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_show_anim.Click
        If Not bs_paths.Current Is Nothing Then
            If Ds_paths.dd.Count > 0 Then
                Dim fani As New frm_animation_path
                fani.P_id = Ds_paths.paths.Item(bs_paths.Position).p_id

                fani.ShowDialog()

            End If

        End If

    End Sub
End Class
