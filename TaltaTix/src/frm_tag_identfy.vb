Public Class frm_tag_identfy
    Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        XLookUpEdit.xSimple(Of Integer)(ed_type, "1;Point de contôle#2;Tag Gardien", "#"c, ";"c, False)
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        ' vp holds the designer's IsNotBlank rule on ed_type, so an empty type selection fails.
        XValidation.xIfValidOk(vp, Me)
    End Sub
End Class
