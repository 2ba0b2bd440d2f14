Public Class frm_clavier

    Private Sub btn_valid_Click(sender As Object, e As EventArgs) Handles btn_valid.Click
        vp.Validate()
        ' The rule in vp needs 1 to 10, the editor's own bounds.
        If vp.GetInvalidControls.Count = 0 Then
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
