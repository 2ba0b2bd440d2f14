Imports Xunit

Public Class LicenceTests
    <Fact>
    Public Sub Registering_with_a_made_up_serial_is_refused_and_the_copy_stays_on_evaluation()
        Dim settings = Global.My.MySettings.Default
        Const serial As String = "K7QX-3MZP-9WTR-2HNC-8FJD-4LBY"
        ' As Program.DoRegisterApp opens it.
        Using frm As New TaltaTix.frm_reg With {.val = 1, .affiche_eval = True}
            frm.Show()
            Dim ctl = Function(n As String) frm.Controls.Find(n, False).Single()
            ctl("ed_company").Text = "Gardiennage Nord"
            ctl("ed_serial").Text = serial
            DirectCast(ctl("btn_ok"), Button).PerformClick()
            Assert.NotEqual(DialogResult.OK, frm.DialogResult)
            Assert.Equal("Numéro de série non valide.", ctl("lbl_msg").Text)
            Assert.InRange(settings.lic_eval, 0, 30)
        End Using
        ' Were the serial saved as registered anyway, the main window's licence keeps none the
        ' licence library refuses, and the copy goes back to evaluation.
        settings.lic_eval = -1
        settings.lic_serial = serial
        Assert.Equal("", New TaltaTix.Securitel().getSN)
        Assert.InRange(settings.lic_eval, 0, 30)
    End Sub
End Class
