' Edits one t_evts row in a dialog. On load, the form fills Ds_evnts.t_evts from ta_t_evts. The
' tag number can be typed in, or read from the standard output of MacOper.exe. The valid button
' closes with OK only when vp_tags finds no invalid control. Form2Row then copies the editors into
' a given row, refusing a number already held by another row.
Imports DevExpress.XtraEditors

Public Class frm_edit_tevts
    Private _is_unique As Boolean = False
    Public Property is_unique() As Boolean
        Get
            Return _is_unique
        End Get
        Set(ByVal value As Boolean)
            _is_unique = value
        End Set
    End Property
    ''' <summary>
    ''' When the number clashes, nothing is written to nr and the caller gets no signal beyond the
    ''' error box.
    ''' </summary>
    Public Sub Form2Row(ByVal nr As PrireNo.ds_evnts.t_evtsRow)
        With nr
            ' The row's own current number is excluded, so saving nr with an unchanged number is
            ' not a clash; the query relies on the table filled at load.
            Dim fd = From q In Ds_evnts.t_evts _
                     Where q.t_evts_num = ed_tag_num.EditValue _
                           And q.t_evts_num <> nr.t_evts_num
            If fd.Count > 0 Then
                If XtraMessageBox.Show("Le numéro du tag est déja existe ", "Erreur ", MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then

                End If
                Exit Sub
            End If
            .t_evts_lib = ed_tag_lib.EditValue
            .t_evts_num = ed_tag_num.EditValue
            If _is_unique Then
                .t_type = "u"
            Else
                .t_type = "c"
            End If
        End With
    End Sub
    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btn_valid.Click
        vp_tags.Validate()
        ' If any control is invalid, DialogResult stays unset and the dialog remains open.
        If vp_tags.GetInvalidControls.Count = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_download.Click
        Using prcss As New Process
            prcss.StartInfo = New Diagnostics.ProcessStartInfo(Application.StartupPath + "\MacOper.exe", "-last")
            Dim codeoutput As String
            With prcss.StartInfo
                .UseShellExecute = False
                .RedirectStandardOutput = True
                .RedirectStandardError = True
                .RedirectStandardInput = True
            End With
            prcss.Start()
            ' Output is read to the end before WaitForExit, so a full output pipe cannot stall the
            ' child process while this thread waits.
            codeoutput = prcss.StandardOutput.ReadToEnd()
            prcss.WaitForExit()
            ed_tag_num.EditValue = codeoutput.Trim
        End Using
    End Sub

    Private Sub frm_edit_tevts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ta_t_evts.Fill(Me.Ds_evnts.t_evts)
        Try
            ' A failure loading the icon resource is swallowed and the default icon is kept.
            Me.Icon = My.Resources.bell
        Catch ex As Exception
        End Try
    End Sub
End Class
