' Dialog for adding or editing a day-type record. The caller sets isAdd before showing it, then
' checks DialogResult and calls Form2Row to copy the edited label, description and color into a
' dayTypeRow. OK is returned only after validation finds no invalid controls.
Imports PrireNo.ds_dtype2
Imports Crainiate.ERM4
Public Class frm_edit_dtype
    Private _isAdd As Boolean = False
    Property isAdd() As Boolean
        Get
            Return _isAdd
        End Get
        Set(value As Boolean)
            _isAdd = value
        End Set
    End Property

    Sub Form2Row(nr As dayTypeRow)
        nr.dt_libelle = ed_dtype_lib.EditValue
        nr.dt_desc = ed_dtype_desc.EditValue
        ' An empty color editor writes 0 rather than Nothing, so the row always gets a color
        ' value.
        If ed_dt_color.EditValue IsNot Nothing Then
            nr.dt_color = ed_dt_color.EditValue
        Else
            nr.dt_color = 0
        End If
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        vp_dtype.Validate()
        ' If any control fails validation, DialogResult stays unset and the dialog remains open
        ' for correction.
        If vp_dtype.GetInvalidControls.Count = 0 Then
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub frm_edit_dtype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In add mode, the color editor starts at -1 instead of whatever value it held before.
        If _isAdd = True Then
            ed_dt_color.EditValue = -1
        End If
    End Sub

    Private Sub btn_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cpn_comm1.getLast()
    End Sub
End Class
