' Lists path records from a typed dataset through a binding source, and lets the user add, edit
' and delete them through a modal edit form; each change is written back through a table adapter.
' Edits and deletes act on the row at the binding source's current position, and deletes also
' clear the linked tag rows kept on the host form. The host must be a frm_path, because FindForm()
' is cast to it to set a caption, refresh tag data and switch the configuration controls. doInit
' has to fill the table before the other methods can find rows.
Imports PrireNo
Imports DevExpress.XtraEditors

Public Class uc_path_def

    Sub doInit()
        ta_paths.Fill(Ds_paths.paths)
    End Sub

    Sub DoModif()
        Dim frm As frm_path_edit = Nothing
        Dim peId As Integer
        ' Does nothing on an empty table, so no dialog opens.
        If Ds_paths.paths.Count > 0 Then
            frm = New frm_path_edit
            Try
                ' The binding source position is used as an index into the table, which assumes
                ' the grid shows rows in table order.
                Dim rowt As ds_paths.pathsRow = Ds_paths.paths(Me.bs_paths.Position)
                With rowt
                    frm.ed_path_lib.EditValue = .p_lib
                    frm.ed_path_desc.EditValue = .p_desc
                End With
                If Me.bs_paths.Current IsNot Nothing Then
                    If Me.bs_paths.Position <= Ds_paths.paths.Count - 1 Then
                        peId = Ds_paths.paths.ElementAt(Me.bs_paths.Position).p_id
                    End If
                End If
                ' Only OK writes the form back to the row and the database; on cancel the row
                ' stays unchanged, and Finally disposes the dialog either way.
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    frm.Form2Row(rowt)
                    ta_paths.Update(rowt)
                    ' Sets the host form's caption to the edited name.
                    DirectCast(Me.FindForm(), frm_path).lci_pname.Text = XString.xFormat("Ronde <<{0}>>", rowt.p_lib)
                    ' Runs after Update so the row is no longer marked as modified.
                    Ds_paths.paths.AcceptChanges()
                End If
            Finally
                frm.Dispose()
            End Try
        End If
    End Sub
    Sub DoAdd()
        Using frm As New frm_path_edit
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim rowt As ds_paths.pathsRow
                rowt = Ds_paths.paths.NewpathsRow
                frm.Form2Row(rowt)
                Ds_paths.paths.AddpathsRow(rowt)
                ta_paths.Update(rowt)
                ' getLast reads the new id from the database, but the Fill below replaces the
                ' whole table anyway.
                rowt.p_id = ta_paths.getLast()
                ta_paths.Fill(Ds_paths.paths)
                Ds_paths.paths.AcceptChanges()
                ' Selects the final row of the reloaded table.
                Me.bs_paths.MoveLast()
            End If
        End Using
    End Sub

    Sub DoDel()
        If Ds_paths.paths.Count > 0 Then

            If XtraMessageBox.Show(My.Resources.delete_dep, My.Resources.syrevan_name, MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                Dim rowt As ds_paths.pathsRow = Ds_paths.paths.ElementAt(bs_paths.Position)
                ' Deletes the database row by id first, then that path's tag links, then reloads
                ' the host's tag table so it holds no links to the removed path.
                ta_paths.DoDel(rowt.p_id)
                With DirectCast(Me.FindForm(), frm_path)
                    .ta_p2tags.DeleteByPid(rowt.p_id)
                    .ta_p2tags.Fill(.ds_path.path2tags2)
                End With

                ' Removes the local row, then refills from the database so the table matches it.
                Ds_paths.paths.RemovepathsRow(rowt)
                ta_paths.Fill(Ds_paths.paths)
                Ds_paths.AcceptChanges()
            End If
        End If
    End Sub
    Private Sub bbtn_add_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add.ItemClick
        DoAdd()
    End Sub

    Private Sub bbtn_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_edit.ItemClick
        DoModif()
    End Sub

    Private Sub bbtn_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_delete.ItemClick
        DoDel()
    End Sub

    Private Sub bbtn_path_config_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_path_config.ItemClick
        ' Without a current row, configuration mode is not entered.
        If Me.bs_paths.Current IsNot Nothing Then
            Dim frm As frm_path = DirectCast(Me.FindForm(), frm_path)
            SetEnabledConfig(True, frm)
        End If
    End Sub

    ''' <summary>
    ''' With True, enables the host's configuration controls and locks the path grid and its add,
    ''' edit and delete buttons, and detaches the host's PositionChanged handler so the selection
    ''' cannot move. False reverses all of this. Each False call attaches the handler once more, so
    ''' calls are expected to alternate.
    ''' </summary>
    Public Sub SetEnabledConfig(ByVal enable As Boolean, ByVal frm As frm_path)
        frm.bbtn_import.Enabled = enable
        frm.gc_order.EmbeddedNavigator.Enabled = enable
        frm.rg_params.Enabled = enable
        frm.ed_checktime.Enabled = enable
        frm.ed_length2.Enabled = enable
        frm.bbtn_vld.Enabled = enable
        frm.btn_cancel.Enabled = enable

        frm.Uc_path_def1.gv_paths.OptionsView.ShowIndicator = Not enable
        frm.Uc_path_def1.gv_paths.OptionsSelection.EnableAppearanceFocusedCell = Not enable
        frm.Uc_path_def1.gv_paths.OptionsSelection.EnableAppearanceFocusedRow = Not enable
        frm.Uc_path_def1.gv_paths.OptionsSelection.UseIndicatorForSelection = Not enable
        frm.Uc_path_def1.gv_paths.Columns(0).OptionsColumn.AllowFocus = Not enable
        frm.Uc_path_def1.gv_paths.Columns(1).OptionsColumn.AllowFocus = Not enable
        frm.Uc_path_def1.bbtn_add.Enabled = Not enable
        frm.Uc_path_def1.bbtn_edit.Enabled = Not enable
        frm.Uc_path_def1.bbtn_delete.Enabled = Not enable
        If enable Then
            RemoveHandler frm.Uc_path_def1.bs_paths.PositionChanged, AddressOf frm.bs_paths_PositionChanged
        Else
            AddHandler frm.Uc_path_def1.bs_paths.PositionChanged, AddressOf frm.bs_paths_PositionChanged
        End If
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gv_paths.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        ' Hit-tests the click point, so a double-click on a header or on empty space does not open
        ' the editor.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(DirectCast(e, DevExpress.Utils.DXMouseEventArgs).Location)
        If info.InRow Then
            DoModif()
        End If
    End Sub
End Class
