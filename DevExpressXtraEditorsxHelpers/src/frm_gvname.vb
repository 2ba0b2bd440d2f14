''' <summary>
''' Closes the dialog with OK only once vp reports no invalid controls after validating; Cancel
''' always closes it.
''' </summary>
Public Class frm_gvname

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.vp.Validate()
        ' If any control is invalid, DialogResult stays unset, so the form stays open for the user
        ' to correct input.
        If Me.vp.GetInvalidControls.Count = 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
