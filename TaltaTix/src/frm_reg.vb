Imports DevExpress.XtraEditors

''' <summary>
''' Registration (Program.DoRegisterApp): the company and the serial. OK closes the form only when
''' the licence library accepts the serial for this machine (XSecure); else it says the serial is
''' not valid and the copy stays on evaluation.
''' </summary>
Public Class frm_reg
    Inherits XtraForm

    ''' <summary>
    ''' lbl_eval is shown or hidden at load according to affiche_eval, and its text gives the
    ''' remaining evaluation days.
    ''' </summary>
    Friend WithEvents lbl_eval As New LabelControl With {.Name = "lbl_eval", .Location = New Point(12, 12), .AutoSize = True}
    Friend WithEvents ed_company As New TextEdit With {.Name = "ed_company", .Location = New Point(130, 40), .Width = 260}
    Friend WithEvents ed_serial As New TextEdit With {.Name = "ed_serial", .Location = New Point(130, 70), .Width = 260}
    Friend WithEvents lbl_msg As New LabelControl With {.Name = "lbl_msg", .Location = New Point(12, 102), .AutoSize = True, .ForeColor = Color.Red}
    Friend WithEvents btn_ok As New SimpleButton With {.Name = "btn_ok", .Text = "OK", .Location = New Point(230, 128)}
    ''' <summary>
    ''' Cancel closes the dialog through its DialogResult alone, without checking the serial or
    ''' touching the settings.
    ''' </summary>
    Friend WithEvents btn_cancel As New SimpleButton With {.Name = "btn_cancel", .Text = "Annuler", .Location = New Point(315, 128), .DialogResult = DialogResult.Cancel}

    Public Property val As Integer
    Public Property affiche_eval As Boolean

    Public Sub New()
        Text = "Enregistrez vous"
        ClientSize = New Size(402, 164)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.AddRange(New Control() {lbl_eval, New LabelControl With {.Text = "Société", .Location = New Point(12, 43)}, ed_company,
                           New LabelControl With {.Text = "Numéro de série", .Location = New Point(12, 73)}, ed_serial, lbl_msg, btn_ok, btn_cancel})
        ' Enter runs the same serial check as clicking OK, and Escape acts as Cancel.
        AcceptButton = btn_ok
        CancelButton = btn_cancel
    End Sub

    ''' <summary>
    ''' The caller sets affiche_eval before showing the form, because it is read only here. The
    ''' company is pre-filled from the saved settings, while the serial always starts empty.
    ''' </summary>
    Private Sub frm_reg_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        lbl_eval.Visible = affiche_eval
        lbl_eval.Text = "Version d'évaluation : il vous reste " & My.Settings.lic_eval & " jours"
        ed_company.Text = My.Settings.lic_company
    End Sub

    Private Sub btn_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ok.Click
        If New XSecure(My.Application.Info.Version, "3.0.0.0", ed_serial.Text.Trim).IsTrial Then
            lbl_msg.Text = My.Resources.sn_invalid
        Else
            ' Setting DialogResult closes the modal dialog and returns OK to ShowDialog's caller.
            DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Only the in-memory settings values change here and nothing calls Save, so whatever persists
    ''' them must run after this.
    ''' </summary>
    Public Sub sauvegarde_info()
        My.Settings.lic_company = ed_company.Text.Trim
        My.Settings.lic_serial = ed_serial.Text.Trim
    End Sub
End Class
