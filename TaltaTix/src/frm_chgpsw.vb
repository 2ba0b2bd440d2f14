''' <summary>
''' Lets a user change their password. On load it fills the user table and attaches a rule to the
''' old-password editor. On OK it puts that user's stored hash in the editor's Tag and runs
''' validation; only if no control is invalid does it save the new password's hash and close with
''' OK. The user id sits in a shared field, so the nested rule and every instance read the last
''' value set.
''' </summary>
Public Class frm_chgpsw

    Private Shared _u_id As Integer = 1

    Public Sub New(ByVal u_id As Integer, Optional ByVal show_old As Boolean = True)
        MyBase.New()

        ' Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        lci_old.xVisible(show_old)
        ' This overwrites the shared id for every instance; the parameterless constructor keeps
        ' the previous value, which starts at 1.
        _u_id = u_id
        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
    End Sub

    Private Sub frm_chgpsw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ta_syrevan_user.Fill(Ds_app.syrevan_user)
        Me.vp.SetValidationRule(ed_oldpass, New OldPassValidationRule() With {.ErrorText = "Valeur invalide!", .ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical})
    End Sub

    Public Sub New()
        MyBase.New()

        ' Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
    End Sub
    Public Shared Function GetCryptedUserPassword(ByVal p As String, ByVal u_id As Integer) As String
        ' The salt is (u_id + 35)^7 as text, followed by the trimmed, lower-cased password; for
        ' u_id 1 that is 36^7, so "Secret " becomes "78364164096secret" before hashing.
        Dim t As String = CStr(Math.Pow(CDbl(u_id + 35), CDbl(7))) + p.Trim.ToLower
        Return XString.xMD5Encrypt(t)
    End Function
    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        ' Single throws unless exactly one row has this id; the Tag gives the validation rule the
        ' stored hash to compare against.
        ed_oldpass.Tag = Ds_app.syrevan_user.Single(Function(r) r.u_id = _u_id).u_psw
        vp.Validate()
        If vp.GetInvalidControls.Count = 0 Then
            ta_syrevan_user.UpdatePsw(GetCryptedUserPassword(ed_newpsw.EditValue.ToString, _u_id), _u_id)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Public Class OldPassValidationRule
        Inherits DevExpress.XtraEditors.DXErrorProvider.ValidationRule
        Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, _
                                            ByVal value As Object) As Boolean
            If Not DevExpress.XtraEditors.DXErrorProvider.ValidationHelper.Validate(value, _
                DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank, _
                Nothing, Nothing, Nothing, False) Then
                Return False
            End If
            ' This repeats the derivation in GetCryptedUserPassword, so a correct old password
            ' produces exactly the stored hash.
            Dim t As String = (CStr(Math.Pow(CDbl(_u_id + 35), CDbl(7))) + value.ToString.Trim.ToLower)
            t = XString.xMD5Encrypt(t)
            Return ed.Tag.ToString = t
        End Function
    End Class
End Class
