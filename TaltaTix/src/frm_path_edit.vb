' Edits a path's library and description: Form2Row copies the editor values into a pathsRow, and
' the form closes with OK only after validation passes.
Imports PrireNo.ds_paths

Public Class frm_path_edit

    Public Sub Form2Row(ByVal nr As pathsRow)
        nr.p_lib = CStr(ed_path_lib.EditValue)
        nr.p_desc = CStr(ed_path_desc.EditValue)
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        vp_paths.Validate()
        ' If any control is invalid, DialogResult stays unset and the dialog stays open for
        ' correction.
        If vp_paths.GetInvalidControls.Count = 0 Then Me.DialogResult = DialogResult.OK
    End Sub
End Class
