''' <summary>
''' Dialog that fills a tag table, shows it in a grid with check-mark selection held in the public
''' _selTag, and returns OK only when at least one tag is checked; Cancel returns Cancel.
''' </summary>
Public Class frm_t_import

    Public _selTag As GridCheckMarksSelection

    Public Sub New()
        InitializeComponent()
        ta_tags.Fill(Ds_tags.tags)
        _selTag = New GridCheckMarksSelection(gv_tags)
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        ' With no tag checked, DialogResult is not set here, so the dialog does not close with OK
        ' and the user sees a message instead.
        If _selTag.SelectedCount > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show(My.Resources.no_selected, My.Resources.syrevan_name, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
        End If
    End Sub

End Class
