' Lets the user turn unknown tag numbers into real tags. Numbers collect in the in-memory tags_unk
' table through AddTagUnk. When one is identified, frm_tags_edit opens prefilled with that number.
' On OK, the new tag is saved, its entry leaves tags_unk, and every rlx row carrying the number is
' pointed at the new tag and saved. The OK and Cancel buttons only set the dialog result for the
' caller.
Imports PrireNo
Public Class frm_tag_identify

    Private Sub frm_tag_identify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling tags here gives the identify handlers a loaded table to add new tag rows to and
        ' save through ta_tags.
        ta_tevts.Fill(Ds_evnts.t_evts)
        ta_tags.Fill(Ds_tags.tags)
    End Sub


    ''' <summary>
    ''' Duplicates are ignored, so calling with 42 twice leaves one row. AcceptChanges marks the row
    ''' unchanged, so the list stays in memory and is never written back.
    ''' </summary>
    Public Sub AddTagUnk(ByVal num As Integer)
        Dim ruset = From ro As ds_recs.tags_unkRow In Ds_recs.tags_unk Where ro.tu_num = num
        If ruset.Count = 0 Then
            Dim r As ds_recs.tags_unkRow = Ds_recs.tags_unk.Newtags_unkRow
            r.tu_num = num
            Ds_recs.tags_unk.Addtags_unkRow(r)
            Ds_recs.tags_unk.AcceptChanges()
        End If
    End Sub
    Private Sub btn_tag_iden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tag_iden.Click
        ' Reloading rlx first makes the relinking loop below work on the rows currently in the
        ' database.
        ta_rlx.Fill(Ds_recs.rlx)
        If Ds_recs.tags_unk.Count > 0 Then
            ' The chosen entry follows bs_tags_unk's current position. The number is held as a
            ' string for the later t_num comparison.
            Dim nnum As String = Ds_recs.tags_unk(bs_tags_unk.Position).tu_num
            Dim frm As New frm_tags_edit

            Dim tagrow As ds_tags.tagsRow = Ds_tags.tags.NewtagsRow
            frm.ed_tag_lib.EditValue = ""
            frm.ed_tag_num.EditValue = nnum
            frm.ed_tag_desc.EditValue = ""

            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                frm.Form2Row(tagrow)
                Ds_tags.tags.AddtagsRow(tagrow)
                ' The tag is saved before its id is read back with getLast, so the rlx rows below
                ' get that id.
                ta_tags.Update(tagrow)
                tagrow.t_id = ta_tags.getLast()

                Ds_tags.tags.AcceptChanges()
                ' Single throws unless exactly one entry matches; AddTagUnk keeps numbers unique.
                Dim tu_row = (From ne As ds_recs.tags_unkRow In Ds_recs.tags_unk Where ne.tu_num = nnum).Single
                tu_row.Delete()
                Dim tid As Integer = tagrow.t_id
                ' Every rlx row with this number, for example all rows for tag 42, gets the new id
                ' and the type "tag".
                For i = 0 To Ds_recs.rlx.Count - 1

                    If Ds_recs.rlx(i).t_num = nnum Then

                        Ds_recs.rlx(i).t_id = tid
                        Ds_recs.rlx(i).r_type = "tag"

                    End If
                Next
                ' Accepting changes removes the deleted entry from the table for good.
                Ds_recs.tags_unk.AcceptChanges()
                ta_rlx.Update(Ds_recs.rlx)
                Ds_recs.rlx.AcceptChanges()
            End If
            frm.Dispose()
        End If
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        ' Setting DialogResult closes a modally shown form and hands this value back to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Runs the same identify-and-relink sequence as btn_tag_iden_Click.
        ta_rlx.Fill(Ds_recs.rlx)
        If Ds_recs.tags_unk.Count > 0 Then
            Dim nnum As String = Ds_recs.tags_unk(bs_tags_unk.Position).tu_num
            Dim frm As New frm_tags_edit

            Dim tagrow As ds_tags.tagsRow = Ds_tags.tags.NewtagsRow
            frm.ed_tag_lib.EditValue = ""
            frm.ed_tag_num.EditValue = nnum
            frm.ed_tag_desc.EditValue = ""

            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                frm.Form2Row(tagrow)
                Ds_tags.tags.AddtagsRow(tagrow)
                ta_tags.Update(tagrow)
                tagrow.t_id = ta_tags.getLast()

                Ds_tags.tags.AcceptChanges()
                Dim tu_row = (From ne As ds_recs.tags_unkRow In Ds_recs.tags_unk Where ne.tu_num = nnum).Single
                tu_row.Delete()
                Dim tid As Integer = tagrow.t_id
                For i = 0 To Ds_recs.rlx.Count - 1

                    If Ds_recs.rlx(i).t_num = nnum Then

                        Ds_recs.rlx(i).t_id = tid
                        Ds_recs.rlx(i).r_type = "tag"

                    End If
                Next
                Ds_recs.tags_unk.AcceptChanges()
                ta_rlx.Update(Ds_recs.rlx)
                Ds_recs.rlx.AcceptChanges()
            End If
        End If
    End Sub
End Class
