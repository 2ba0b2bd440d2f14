' Shows and edits a table of tags in a grid, saving each add, edit or delete to the database at
' once through the tags table adapter. Add and edit go through the frm_tags_edit dialog, whose
' Form2Row copies the entered values into a tags row. Delete is refused when the tag is still used
' by a path. On load, the adapter and dataset are handed to cpncomm, which AffectAuto later calls.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports CRDal
Imports PrireNo

Public Class uc_tags

    Private Sub frm_tags_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ta_tags.Fill(Me.Ds_tags.tags)
        ' Passing the same adapter and dataset lets cpncomm work on the rows this grid shows.
        cpncomm.ta_tags = ta_tags
        cpncomm.ds_tags = Ds_tags
    End Sub

    Public Sub DoAdd()
        Dim frm As New frm_tags_edit
        If frm.ShowDialog = DialogResult.OK Then

            Dim row As ds_tags.tagsRow
            row = Me.Ds_tags.tags.NewtagsRow()

            frm.Form2Row(row)

            Me.Ds_tags.tags.AddtagsRow(row)

            ' The insert is saved first, then the new key is read back with getLast. AcceptChanges
            ' stops setting t_id from counting as a pending change.
            Me.ta_tags.Update(row)
            row.t_id = Me.ta_tags.getLast()

            Me.Ds_tags.tags.AcceptChanges()
        End If

    End Sub

    Public Sub DoModif()
        If Me.Ds_tags.tags.Count > 0 Then
            Dim frm As New frm_tags_edit
            Dim row As ds_tags.tagsRow
            ' The edited row is the one at the binding source's current position.
            row = Me.Ds_tags.tags.Item(Me.bs_tags.Position)

            With row
                ' The dialog opens with the row's current values, and Form2Row writes the changes
                ' back into the same row.
                frm.ed_tag_lib.EditValue = .t_lib
                frm.ed_tag_num.EditValue = .t_num
                frm.ed_tag_desc.EditValue = .t_desc
            End With

            If frm.ShowDialog = DialogResult.OK Then
                frm.Form2Row(row)
                Me.ta_tags.Update(row)
                Me.Ds_tags.tags.AcceptChanges()
            End If

        End If
    End Sub



    Public Sub DoDel()
        If Me.Ds_tags.tags.Count > 0 Then
            Dim p As Nullable(Of Boolean)

            ' A FindTag count above zero means some path still uses this tag's id.
            p = Me.ta_path2tags.FindTag(Me.Ds_tags.tags.Item(Me.bs_tags.Position).t_id) > 0

            If p Then

                If DevExpress.XtraEditors.XtraMessageBox.Show(" Ce tag est  utilisé dans un chemin ", "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then

                End If
            Else


                If DevExpress.XtraEditors.XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then

                    ' The tag is deleted in the database by id. The row is then removed locally
                    ' and accepted, so it is not sent again as a delete.
                    Me.ta_tags.DoDel(Me.Ds_tags.tags.Item(Me.bs_tags.Position).t_id)
                    Me.bs_tags.RemoveCurrent()
                    Me.bs_tags.EndEdit()
                    Me.Ds_tags.tags.AcceptChanges()
                End If
            End If

        End If
    End Sub



    Private Sub btn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DoAdd()
    End Sub

    Private Sub btn_modif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DoModif()
    End Sub

    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DoDel()

    End Sub

    Public Sub AffectAuto()

        ' The grid is unbound while cpncomm.AffectAuto changes the data, then bound again.
        Me.GridControl1.DataSource = Nothing
        cpncomm.AffectAuto()
        Me.GridControl1.DataSource = Me.bs_tags
        cpncomm.DeleteRec()
    End Sub


End Class
