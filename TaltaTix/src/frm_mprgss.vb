' Progress dialog that runs frm_main's startup work on the background worker bgw as soon as it
' loads. The caller must set mf before showing it, because DoWork dereferences _mf. DoWork
' registers the bonus skins, starts a DLL registration, chooses the serial ports, fills the
' employee tables, hides most ribbon pages and runs one of two initialisers. Each ReportProgress
' call updates the label and advances the bar. Closing is refused while bgw is busy, and
' completion sets DialogResult to OK, or to Abort after showing the error message.
Imports DevExpress.UserSkins
Imports System.ComponentModel
Public Class frm_mprgss
    Private _mf As frm_main
    Dim _usb_detect As New UsbDetect
    Private Sub bgw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgw.DoWork
        With _mf
            BonusSkins.Register()
            System.Threading.Thread.Sleep(10)
            bgw.ReportProgress(0, "Internal")
            ' Regsvr32 is started silently and is not awaited, so the registration may still be
            ' running while the following steps execute.
            Process.Start("Regsvr32.exe ", "/s DLLK500.dll")


            .red_ports.Items.Clear()
            Dim objUsbDetect As New UsbDetect
            .bed_ports.EditValue = objUsbDetect.SerachUsbComm()

            ' When no USB port is found, every serial port name except COM1 is listed in red_ports
            ' instead; for example, COM1, COM3 and COM4 give COM3 and COM4.
            If .bed_ports.EditValue = "" Then
                .red_ports.Items.Clear()
                Dim Ports As String() = System.IO.Ports.SerialPort.GetPortNames
                For Each Port As String In Ports
                    If Port <> "COM1" Then .red_ports.Items.Add((Port))
                Next
            End If
            System.Threading.Thread.Sleep(10)
            bgw.ReportProgress(1, "Charger les employés ...")
            .ta_info.Fill(.Ds_emps.info)
            .ta_emps.Fill(.Ds_emps.emps)
            .tr_deps.ExpandAll()
            .tr_deps.Focus()
            System.Threading.Thread.Sleep(10)
            bgw.ReportProgress(2, "Charger les aspècts visuel")
            .rpg_tags.Visible = False
            .rpg_paths.Visible = False
            .rpg_itinerary.Visible = False
            .rpg_dtype.Visible = False
            .rpg_macs.Visible = False
            .rpg_events.Visible = False
            .rpg_report_clc.Visible = True
            .rpg_show_pln.Visible = False
        End With

        If _mf.x = -1 Then
            _mf.intialiser_Registred()
        Else
            _mf.intialiser_evaluation()
        End If


    End Sub

    Private Sub bgw_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgw.ProgressChanged
        esi.Text = e.UserState.ToString
        ' The reported percentage is ignored, and the bar moves one step per report, so the three
        ' reports give three steps.
        pbc.Increment(1)
    End Sub
    Public Property mf() As frm_main
        Get
            Return _mf
        End Get
        Set(ByVal value As frm_main)
            _mf = value
        End Set
    End Property

    Private Sub bgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw.RunWorkerCompleted
        ' Closing succeeds because IsBusy is already false when this event runs.
        If e.Error IsNot Nothing Then
            System.Windows.Forms.MessageBox.Show(e.Error.Message)
            DialogResult = Windows.Forms.DialogResult.Abort
            Return
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frm_mprgss_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bgw.IsBusy Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_mprgss_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated

    End Sub

    Private Sub frm_mprgss_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        bgw.RunWorkerAsync()

    End Sub
End Class
