' Dialog for editing an itinerary. The OK button sets DialogResult only after the validation
' provider reports no invalid controls, and Form2Row copies the two editor values into i_lib and
' i_desc of a given itinerary row.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors

Public Class frm_edit_itinerary
    Public Sub Form2Row(ByVal nr As PrireNo.ds_itinerary.itineraryRow)
        nr.i_lib = CStr(ed_itinerary_lib.EditValue)
        nr.i_desc = CStr(ed_itinerary_desc.EditValue)
    End Sub

    Private Sub btn_valid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        vp_itinerary.Validate()
        ' If any control fails, DialogResult stays unset, so the dialog does not return OK.
        If vp_itinerary.GetInvalidControls.Count = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
