Imports TaltaTix.Xtenssions
Public Class frm_users
    Public xsec As XSecure
    ''' <summary>
    ''' Shared so that the nested OldPassValidationRule can read the selected user id.
    ''' ed_u_id_EditValueChanged sets it, and both btn_ok_Click and the rule read it.
    ''' </summary>
    Private Shared _u_id As Integer = 0

    Public Sub New()
        InitializeComponent()
        lf.LookAndFeel.SkinName = My.Settings.SkinName
        lf.LookAndFeel.SetSkinStyle(My.Settings.SkinName)
        ' Keeps the designer width but fixes the height at 165.
        Size = New Size(Width, 165)
    End Sub

    Private Sub frm_users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ta_syrevan_user.Fill(ds.syrevan_user)
        bs_syrevan_user.DataSource = ds

        ' The rule compares the typed password with ed_psw.Tag, which btn_ok_Click fills just
        ' before each validation.
        vp.SetValidationRule(ed_psw, New OldPassValidationRule With {.ErrorText = "Valeur invalide!", .ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical})

        ed_lang.EditValue = GetIniConfigValue("language", "Options", "fr-FR")

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ep.ClearErrors()
        ' If no row matches the selected id, an error is shown on the user field and the dialog
        ' stays open.
        Dim res = From r As ds_su.syrevan_userRow In ds.syrevan_user Where r.u_id = _u_id
        If res.Count > 0 Then
            ' The stored password must be in the Tag before vp.Validate runs, because
            ' OldPassValidationRule reads it from there.
            ed_psw.Tag = res.First.u_psw
            vp.Validate()
            If vp.GetInvalidControls.Count = 0 Then

                '___________________language_______________________________
                SetIniConfigValue("language", ed_lang.EditValue, "Options")
                ' The language is saved and the dialog closes with OK only when no control fails
                ' validation.
                DialogResult = Windows.Forms.DialogResult.OK

            End If
        Else
            ep.SetError(ed_u_id, My.Resources.user_not_exist)
        End If

    End Sub


    Public Class OldPassValidationRule
        Inherits DevExpress.XtraEditors.DXErrorProvider.ValidationRule

        Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, ByVal value As Object) As Boolean

            ' Blank input fails at once, so it is never hashed.
            If Not DevExpress.XtraEditors.DXErrorProvider.ValidationHelper.Validate(value, DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank, Nothing, Nothing, Nothing, False) Then Return False

            ' The input is trimmed and lowercased, then prefixed with a number derived from the
            ' user id. For user 1, Math.Pow(36, 7) gives 78364164096, so " Abc " becomes
            ' "78364164096abc".
            Dim psw As String = Math.Pow(_u_id + 35, 7) & value.ToString.Trim.ToLower


            psw = XString.xMD5Encrypt(psw)

            ' Passes only when the hash equals the stored string exactly.
            Return ed.Tag.ToString = psw

        End Function

    End Class

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ed_u_id_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ed_u_id.EditValueChanged
        ' The editor value is converted implicitly to Integer.
        _u_id = ed_u_id.EditValue
    End Sub


    Private Sub btn_db_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_db.Click
        Dim fc As New CRDal.frm_connect
        fc.setSkin(My.Settings.SkinName)
        fc.SetConnection(CRDal.AppClass.GetConn)
        If fc.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The new connection string is stored in two places, and the application restarts to
            ' use it.
            CRDal.AppClass.SetConnectionString(fc.ConnectionString)
            DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.must_restart, My.Resources.syrevan_name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            My.Settings.conn_User = fc.ConnectionString
            Application.Restart()
        End If
    End Sub


    Private Sub ed_lang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ed_lang.SelectedIndexChanged
        If ed_lang.EditValue IsNot Nothing Then
            Dim lang As String = ed_lang.EditValue.ToString

            System.ComponentModel.DXDisplayNameAttribute.UseResourceManager = True

            'Cultureinfo pour strings DevExpress et les mesasages Winform
            System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(lang)

            'Cultureinfo pour les informations culturelles 
            Dim Culture As New Globalization.CultureInfo(lang)

            Refresh()

            ' Reads this form's localized strings under their designer keys.
            Dim rm As New Resources.ResourceManager(Me.GetType)
            Text = rm.GetString("$this.Text", Culture)

            lci_usr.Text = rm.GetString("lci_usr.Text", Culture)
            lci_psw.Text = rm.GetString("lci_psw.Text", Culture)
            lci_lang.Text = rm.GetString("lci_lang.Text", Culture)

            btn_db.Text = rm.GetString("btn_db.Text", Culture)
            btn_ok.Text = rm.GetString("btn_ok.Text", Culture)
            btn_cancel.Text = rm.GetString("btn_cancel.Text", Culture)

        End If
    End Sub
End Class
