' Manages itineraries as ordered lists of paths, each with a start time in minutes, and plots the
' selected itinerary's paths and their tags on a chart timeline. Table adapters fill Ds_itinerary.
' Moving bs_itinerary runs AfficheItineraryPaths, which rebuilds it2paths1 for the current
' itinerary and then calls DrawPaths. Itineraries are edited through the public DoAdd, DoModif and
' DoDel. Path links are added through frm_affect_path and removed through btn_del_tag, with
' refrechPStart shifting later start times. Binding-source positions are used directly as row
' indexes into the dataset tables, so binding order and table order must stay the same.
Imports PrireNo
Imports DevExpress.XtraEditors
Public Class uc_itinerary


    Private Sub uc_itinerary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        intialiseItin()
    End Sub
    ''' <summary>
    ''' Both tables are loaded before AfficheItineraryPaths runs, because it reads the current
    ''' itinerary row and walks every paths row.
    ''' </summary>
    Public Sub intialiseItin()
        Me.ta_itinerary.Fill(Me.Ds_itinerary.itinerary)
        Me.ta_paths.Fill(Me.Ds_itinerary.paths)
        AfficheItineraryPaths()
    End Sub
    Private Sub gv_dt2it_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView3.CustomColumnDisplayText

        ' Only the start-time column is changed; for example, 45 is shown as "45 minutes ".
        If e.Column.FieldName = "p_start" Then
            e.DisplayText = e.Value & " minutes "
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when there are no itineraries or no current row. The row is read from the table
    ''' at the binding position and changed in place, and the change is written only when the dialog
    ''' returns OK.
    ''' </summary>
    Public Sub DoModif()
        If Me.Ds_itinerary.itinerary.Count > 0 Then
            Dim frm_edit As New frm_edit_itinerary
            Dim rt As ds_itinerary.itineraryRow
            Dim past_iid As Integer
            If Me.bs_itinerary.Current IsNot Nothing Then
                rt = Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position)
                With rt
                    frm_edit.ed_itinerary_lib.EditValue = .i_lib
                    frm_edit.ed_itinerary_desc.EditValue = .i_desc
                    If Me.bs_itinerary.Current IsNot Nothing Then
                        If Me.bs_itinerary.Position <= Me.Ds_itinerary.paths.Count - 1 Then
                            past_iid = Me.Ds_itinerary.itinerary.ElementAt(Me.bs_itinerary.Position).i_id
                        End If
                    End If
                End With

                If frm_edit.ShowDialog = Windows.Forms.DialogResult.OK Then
                    frm_edit.Form2Row(rt)
                    Me.ta_itinerary.Update(rt)
                    Me.Ds_itinerary.paths.AcceptChanges()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows an empty edit form and inserts a row only when the dialog returns OK.
    ''' </summary>
    Public Sub DoAdd()
        Dim frm_edit As New frm_edit_itinerary
        Dim rt As ds_itinerary.itineraryRow
        If frm_edit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rt = Me.Ds_itinerary.itinerary.NewitineraryRow
            frm_edit.Form2Row(rt)
            Me.Ds_itinerary.itinerary.AdditineraryRow(rt)
            ' Update sends the insert to the database. The key is then read back with getLast,
            ' because the new row only gets its id in the database.
            Me.ta_itinerary.Update(rt)
            rt.i_id = Me.ta_itinerary.getLast
            ' Marks the id written after the insert as unchanged, so a later Update does not send
            ' it again as a modification.
            Me.Ds_itinerary.itinerary.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected itinerary after the user confirms, first removing its path links in the
    ''' database and then the itinerary itself.
    ''' </summary>
    Public Sub DoDel()
        If Me.Ds_itinerary.itinerary.Count > 0 Then

            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then

                ' Every row in it2paths1 carries the current itinerary's i_id, so any of them
                ' gives the id whose links are deleted.
                If Me.Ds_itinerary.it2paths1.Count > 0 Then
                    Me.ta_it2paths.DoDelIid(Me.Ds_itinerary.it2paths1.Item(Me.bs_it2paths1.Position).i_id)
                End If
                Me.ta_itinerary.DoDel(Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position).i_id)
                Me.bs_itinerary.RemoveCurrent()
                Me.bs_itinerary.EndEdit()
                ' The database rows are already gone, so AcceptChanges drops the removed row
                ' locally without another Update.
                Me.Ds_itinerary.itinerary.AcceptChanges()
                AfficheItineraryPaths()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the row at pos to old_pstart, then shifts each later row so that the gaps between
    ''' consecutive start times stay the same. Both the in-memory rows and the database are updated.
    ''' It expects it2paths1 to be already reloaded and ordered by start time.
    ''' </summary>
    Public Sub refrechPStart(ByVal i_id As Integer, ByVal old_pstart As Integer, ByVal pos As Integer)
        Dim rpt As ds_itinerary.it2paths1Row
        Dim p_nb As Integer
        Dim old_row_pstart As Integer
        If Me.Ds_itinerary.it2paths1.Count > 0 Then
            rpt = Me.Ds_itinerary.it2paths1.Item(pos)
            old_row_pstart = rpt.p_start
            p_nb = Me.Ds_itinerary.it2paths1.Count
            rpt.p_start = old_pstart
            Me.ta_it2paths.UpdatePstart(old_pstart, i_id, Me.Ds_itinerary.it2paths1(pos).ip_id)
            Dim pre_p_start As Integer
            For i = pos + 1 To Me.Ds_itinerary.it2paths1.Count - 1
                pre_p_start = Me.Ds_itinerary.it2paths1(i).p_start
                ' New start equals the previous row's new start plus this row's original gap. For
                ' example, starts 0, 50, 80 with old_pstart 30 and pos 1 become 0, 30, 60.
                Me.Ds_itinerary.it2paths1(i).p_start = Me.Ds_itinerary.it2paths1.Item(i - 1).p_start + (Me.Ds_itinerary.it2paths1(i).p_start - old_row_pstart)
                Me.ta_it2paths.UpdatePstart(Me.Ds_itinerary.it2paths1(i).p_start, i_id, Me.Ds_itinerary.it2paths1(i).ip_id)
                If i = Me.Ds_itinerary.it2paths1.Count - 1 Then
                    Exit For
                End If
                ' Keeps this row's original start, so the next row's gap is measured against it
                ' rather than against its shifted value.
                old_row_pstart = pre_p_start
            Next
        End If


    End Sub
    ''' <summary>
    ''' Rebuilds it2paths1 for the current itinerary from the database, then adds one row for each
    ''' path that has a matching it2paths row, taking the first match's start time.
    ''' </summary>
    Public Sub AfficheItineraryPaths()
        Dim iid As Integer
        Dim rt As ds_itinerary.it2paths1Row
        If Me.bs_itinerary.Position >= 0 Then ' (Mono reports a refill's position -1 while the rows are in, where Current throws)
            ' When the paths binding has no current row, the table is neither rebuilt nor redrawn.
            If Me.bs_paths.Current IsNot Nothing Then
                If Me.bs_paths.Position <= Me.Ds_itinerary.paths.Count - 1 Then
                    iid = Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position).i_id
                    ' Clearing first keeps rows from the previously selected itinerary out of the
                    ' refill.
                    Me.Ds_itinerary.it2paths1.Clear()
                    Me.ta_it2paths1.FillByIid(Me.Ds_itinerary.it2paths1, iid)
                    For Each pth As ds_itinerary.pathsRow In Me.Ds_itinerary.paths
                        rt = Me.Ds_itinerary.it2paths1.Newit2paths1Row
                        rt.i_id = iid
                        rt.p_id = pth.p_id
                        rt.p_lib = pth.p_lib
                        Dim grt = From it2pth As ds_itinerary.it2pathsRow In Me.Ds_itinerary.it2paths _
                                  Where it2pth.p_id = pth.p_id
                        ' A path with no matching it2paths row is not added.
                        If grt.Count > 0 Then
                            With grt.ElementAt(0)
                                rt.p_start = .p_start
                                Me.Ds_itinerary.it2paths1.Addit2paths1Row(rt)
                            End With
                        End If
                    Next
                    DrawPaths()
                End If
            End If
        Else
            ' With no valid itinerary position, the list is emptied and the chart is cleared
            ' through DrawPaths.
            Me.Ds_itinerary.it2paths1.Clear()
            DrawPaths()
        End If

    End Sub
    ''' <summary>
    ''' Series 0 holds one point per tag at height 3. Series 1 marks each path's start and end at
    ''' height 1. X positions are the path's start plus the tag's offset; for example, a start of 20
    ''' with tag offsets 0, 5 and 12 gives 20, 25 and 32.
    ''' </summary>
    Private Sub DrawPaths()
        Me.ch_control.Series(0).Points.Clear()
        Me.ch_control.Series(1).Points.Clear()
        If Me.Ds_itinerary.itinerary.Count > 0 Then

            If Me.bs_itinerary.Position >= 0 Then
                For i = 0 To Me.Ds_itinerary.it2paths1.Count - 1
                    Me.Ds_paths.path2tags1.Clear()
                    Me.ta_Path2tags1.FillByPid(Me.Ds_paths.path2tags1, Me.Ds_itinerary.it2paths1(i).p_id)


                    If Me.Ds_paths.path2tags1.Count > 0 Then
                        ' A path whose first tag has one of these three options is not plotted,
                        ' and the split panel is collapsed. The panel is set again for each
                        ' plotted path, so the last path with tags decides its state.
                        If Not (Me.Ds_paths.path2tags1(0).pt_option = "op1" Or Me.Ds_paths.path2tags1(0).pt_option = "op2" Or Me.Ds_paths.path2tags1(0).pt_option = "op3") Then
                            Me.SplitContainerControl1.Collapsed = False

                            For j = 0 To Me.Ds_paths.path2tags1.Count - 1
                                Dim sp_tag As New DevExpress.XtraCharts.SeriesPoint(Me.Ds_itinerary.it2paths1(i).p_start + Me.Ds_paths.path2tags1(j).pt_dtime, 3)
                                sp_tag.Tag = (Me.Ds_paths.path2tags1(j).t_lib)
                                Me.ch_control.Series(0).Points.Add(sp_tag)
                            Next
                            ' Adds a point with only an argument and no value at the last tag's
                            ' time.
                            Dim sp_end As New DevExpress.XtraCharts.SeriesPoint((Me.Ds_itinerary.it2paths1(i).p_start + Me.Ds_paths.path2tags1(Me.Ds_paths.path2tags1.Count - 1).pt_dtime))
                            Me.ch_control.Series(0).Points.Add(sp_end)

                            Dim sp_start As New DevExpress.XtraCharts.SeriesPoint(Me.Ds_itinerary.it2paths1(i).p_start + Me.Ds_paths.path2tags1(0).pt_dtime, 1)
                            sp_start.Tag = "" & " début du  " & Me.Ds_itinerary.it2paths1(i).p_lib
                            ' The path end comes from the path length in the database, not from
                            ' the last tag, so it can differ from the final series 0 point.
                            Dim sp_end_path As New DevExpress.XtraCharts.SeriesPoint(Me.Ds_itinerary.it2paths1(i).p_start + Me.ta_path_tags.getPathLength(Me.Ds_itinerary.it2paths1.Item(i).p_id))
                            Dim sp_fin_path As New DevExpress.XtraCharts.SeriesPoint(Me.Ds_itinerary.it2paths1(i).p_start + Me.ta_path_tags.getPathLength(Me.Ds_itinerary.it2paths1.Item(i).p_id), 1)
                            sp_fin_path.Tag = " Fin  du  " & Me.Ds_itinerary.it2paths1(i).p_lib

                            Me.ch_control.Series(1).Points.Add(sp_start)
                            Me.ch_control.Series(1).Points.Add(sp_fin_path)

                            Me.ch_control.Series(1).Points.Add(sp_end_path)
                            Dim g As New DevExpress.XtraCharts.ScaleBreak

                        Else
                            Me.SplitContainerControl1.Collapsed = True
                        End If


                    End If
                Next
                ' Names series 0 after the current itinerary so the legend shows which itinerary
                ' is drawn.
                Me.ch_control.Series(0).Name = Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position).i_lib
                Me.ch_control.Series(1).Name = " Etiquettes des routes "

            Else
                Me.ch_control.Series(0).Name = " "


            End If

        End If
    End Sub

    ''' <summary>
    ''' Every change of the selected itinerary rebuilds the path list and the chart.
    ''' </summary>
    Private Sub bs_itinerary_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_itinerary.PositionChanged
        AfficheItineraryPaths()
    End Sub

    Private Sub ch_control_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs)
        e.LabelText = (e.SeriesPoint.Tag)
    End Sub

    ''' <summary>
    ''' Uses each point's Tag, set in DrawPaths, as its visible label.
    ''' </summary>
    Private Sub ch_control_CustomDrawSeriesPoint_1(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles ch_control.CustomDrawSeriesPoint
        e.LabelText = (e.SeriesPoint.Tag)
    End Sub
    ''' <summary>
    ''' Reloads the paths table, which AfficheItineraryPaths walks and btn_add_path checks for being
    ''' empty.
    ''' </summary>
    Public Sub PathsRefrech()
        Me.Ds_itinerary.paths.AcceptChanges()
        Me.ta_paths.Fill(Me.Ds_itinerary.paths)
    End Sub

    ''' <summary>
    ''' Adds up the start times of rows 0 through pos; for example, starts 0, 30, 60 with pos 2 give
    ''' 90. A negative pos gives 0.
    ''' </summary>
    Public Function GetPathDtime(ByVal pos As Integer) As Integer
        Dim v As Integer
        For i = 0 To pos
            v = v + Me.Ds_itinerary.it2paths1(i).p_start
        Next


        Return v
    End Function

    ''' <summary>
    ''' Opens the assignment dialog for the current itinerary. The earliest allowed start comes from
    ''' the database: the length of the last linked path and the last start time. An itinerary with
    ''' no paths gets 0 and -1 and is marked as taking its first path.
    ''' </summary>
    Private Sub btn_add_path_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_path.Click
        Dim frm_affect As frm_affect_path
        Dim max_time As Integer
        Dim last_pstart As Integer
        If Me.Ds_itinerary.itinerary.Count > 0 Then
            If Me.Ds_itinerary.paths.Count > 0 Then
                frm_affect = New frm_affect_path
                frm_affect.i_id = Me.Ds_itinerary.itinerary(Me.bs_itinerary.Position).i_id
                If Me.Ds_itinerary.it2paths1.Count > 0 Then
                    max_time = Me.ta_path_tags.getPathLength(Me.ta_it2paths.getPathId(Me.ta_it2paths.getLastIT2Pid(Me.Ds_itinerary.itinerary(Me.bs_itinerary.Position).i_id)))
                    last_pstart = Me.ta_it2paths.getLastPstart(Me.Ds_itinerary.itinerary(Me.bs_itinerary.Position).i_id)
                    frm_affect.MinPStart(max_time, last_pstart)
                Else
                    frm_affect.MinPStart(0, -1)
                    frm_affect.isFirstPath = True
                End If

                If frm_affect.ShowDialog = Windows.Forms.DialogResult.OK Then
                    frm_affect.saveData(Me.Ds_itinerary.itinerary(Me.bs_itinerary.Position).i_id)
                    AfficheItineraryPaths()
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected path link. Removing the first link always shifts the following ones
    ''' back. Removing the last link needs no shift. For a middle link, the user chooses whether to
    ''' shift.
    ''' </summary>
    Private Sub btn_del_tag_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del_tag.Click
        If Me.bs_it2paths1.Current IsNot Nothing Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then

                If Me.bs_it2paths1.Position = 0 Then
                    ' The deleted row's start is kept so that the row after it can take that start
                    ' once the list is reloaded.
                    Dim ov = (Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).p_start)
                    Me.ta_it2paths.DeleteIT2Pid(Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).ip_id)
                    AfficheItineraryPaths()
                    refrechPStart(Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position).i_id, ov, 0)
                Else
                    If Me.bs_it2paths1.Position = Me.Ds_itinerary.it2paths1.Count - 1 Then
                        Me.ta_it2paths.DeleteIT2Pid(Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).ip_id)
                    Else
                        If XtraMessageBox.Show("Voulez vous décalez le temps du départ ", "Décalage du temps de départ ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Dim ov = (Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).p_start)
                            ' The position is saved before the refill, because clearing and
                            ' refilling it2paths1 can move bs_it2paths1.
                            Dim opst = Me.bs_it2paths1.Position
                            Me.ta_it2paths.DeleteIT2Pid(Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).ip_id)
                            AfficheItineraryPaths()
                            refrechPStart(Me.Ds_itinerary.itinerary.Item(Me.bs_itinerary.Position).i_id, ov, opst)
                        Else
                            Me.ta_it2paths.DeleteIT2Pid(Me.Ds_itinerary.it2paths1(Me.bs_it2paths1.Position).ip_id)
                        End If


                    End If
                End If
                ' Reloads and redraws once more, so the chart shows the shifted start times that
                ' refrechPStart wrote.
                AfficheItineraryPaths()
            End If
        End If


    End Sub

    Private Sub ch_control_CustomDrawAxisLabel(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawAxisLabelEventArgs) Handles ch_control.CustomDrawAxisLabel

        ' Empty axis values keep their default text; the others get a minutes suffix.
        If e.Item.AxisValue.ToString = "" Then
            Exit Sub
        End If
        e.Item.Text = e.Item.AxisValue & " Minutes "
    End Sub
End Class
