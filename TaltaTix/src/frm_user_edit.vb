' A user edit dialog: a checkbox toggles whether both password boxes mask input, Cancel closes
' with a Cancel result, and on load the user name editor gets a critical rule rejecting blank
' names or names already in syrevan_user.
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class frm_user_edit


    Private Sub ed_showcars_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ed_showcars.CheckedChanged
        ' An asterisk masks by default; an empty PasswordChar shows the typed text, so checking
        ' the box reveals both fields together.
        Dim char_ As String = "*"
        If ed_showcars.Checked = True Then
            char_ = ""
        End If

        Me.ed_psw.Properties.PasswordChar = char_
        Me.ed_psw_confirm.Properties.PasswordChar = char_

    End Sub


    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        xIfValidOk(vp, Me)


    End Sub


    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frm_user_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vp.SetValidationRule(ed_user, New UserNameValidationRule() With {.ErrorType = ErrorType.Critical, .ErrorText = "User Already exist!"})

    End Sub


    Public Class UserNameValidationRule : Inherits ValidationRule

        Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, ByVal value As Object) As Boolean
            ' Blank input fails here before the lookup, so ToString below never runs on Nothing.
            If Not ValidationHelper.Validate(value, ConditionOperator.IsNotBlank, Nothing, Nothing, Nothing, False) Then
                Return False
            End If

            ' Trimmed, so " bob " is looked up as "bob"; stored names are compared as they are.
            Dim l_name As String = value.ToString.Trim

            ' The control must sit on a frm_user_edit, or CType throws.
            Dim que = From pud In CType(ed.FindForm, frm_user_edit).ds.syrevan_user Where pud.u_name = l_name

            ' Any matching row means the name is taken.
            If que.Count = 0 Then
                Return True
            End If
            que = Nothing
            Return False

        End Function
    End Class
End Class
