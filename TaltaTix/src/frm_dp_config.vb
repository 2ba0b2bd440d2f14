Public Class frm_dp_config
    '------------------------------ Constructor ---------------------------
    Public Sub New()
        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Me.ta_paths.Fill(Me.Ds_paths.paths)
        ' Both tables are filled here, before any route is picked, because the duration is read
        ' from path2tags2.
        Me.ta_p2tags.Fill(Me.Ds_paths.path2tags2)
        Me.vp.SetValidationRule(Me.ed_brk1, New BreaktValidationRule())
    End Sub

    '------------------------------ Cancel ---------------------------
    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    '------------------------------ Valid ---------------------------
    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        XValidation.xIfValidOk(Me.vp, Me)
    End Sub

    '------------------------------ ed_nb_rep Changing ---------------------------
    Private Sub ed_nb_rep1_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles ed_nb_rep1.EditValueChanging
        ' Only negatives are blocked while typing; zero still fails the greater-than-zero rule on
        ' confirm.
        If e.NewValue < 0 Then
            e.Cancel = True
        End If
    End Sub

    '------------------------------ ed_path EditValueChanged ---------------------------
    Private Sub ed_path_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ed_path.EditValueChanged
        'affiche la longueur :
        If Me.ed_path.EditValue > 0 Then
            Dim l As Double = 0
            ' charge les points de passage dans l'ordre puis cherche le temps nécessaire pour le dernier
            Dim cri = From fields In Me.Ds_paths.path2tags2 _
                        Where fields.p_id = Me.ed_path.EditValue
            ' A route with no rows keeps l at 0 and shows 00:00.
            If cri.Count > 0 Then
                ' For an "op4" route the duration is the largest pt_dtime of its rows; otherwise
                ' it is the last row's value, in table order.
                If cri.First.pt_option = "op4" Then l = cri.Max(Function(fields As PrireNo.ds_paths.path2tags2Row) fields.pt_dtime) Else l = cri.Last.pt_dtime
            End If
            cri = Nothing
            ' pt_dtime is taken as seconds: 125 gives Floor(125/60)=2 and 125 Mod 60=5, shown as "
            ' : 02:05".
            Me.lci_lenght.Text = My.Resources.Resources.length_str & XString.xFormat(" : {0:00}:{1:00}", Math.Floor(l / 60), l Mod 60)
        Else
            Me.lci_lenght.Text = " "
        End If
    End Sub
End Class
