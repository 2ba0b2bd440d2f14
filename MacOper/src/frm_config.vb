' frm_config: choosing the reader's port (cpn_comm.configPort). It offers the serial ports but COM1,
' as the main window's port list does, and keeps the one chosen in My.Settings.port.
Public Class frm_config
    Inherits DevExpress.XtraEditors.XtraForm
    Private cb_port As New ComboBox With {.Dock = DockStyle.Top}
    Private WithEvents btn_ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Port du contrôleur de ronde"
        ClientSize = New Size(260, 56)
        FormBorderStyle = FormBorderStyle.FixedDialog
        cb_port.Items.AddRange(IO.Ports.SerialPort.GetPortNames().Where(Function(p) p <> "COM1").ToArray())
        cb_port.Text = My.Settings.port
        Controls.AddRange(New Control() {btn_ok, cb_port})
        AcceptButton = btn_ok
    End Sub

    Private Sub btn_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ok.Click
        My.Settings.port = cb_port.Text
        My.Settings.Save()
    End Sub
End Class
