' Dialog for editing one tag: the constructor loads the tags table, the tag number can be filled
' from a reader, and OK closes the dialog only when that number is not in lst_t and all validation
' rules pass. After OK, the caller copies the edited values into a row with Form2Row.
Imports DevExpress.XtraGrid

Public Class frm_tags_edit
    ''' <summary>
    ''' When set, a trimmed tag number found in this list (checked through xIn) blocks OK; when
    ''' Nothing, that check is skipped.
    ''' </summary>
    Property lst_t As List(Of String)

    Public Sub New()
        InitializeComponent()
        Me.ta_tags.Fill(Me.Ds_tags.tags)
    End Sub

    ''' <summary>
    ''' Only copies the three editor values into the row given; adding or saving the row is left to
    ''' the caller.
    ''' </summary>
    Sub Form2Row(ByVal nr As PrireNo.ds_tags.tagsRow)
        nr.t_lib = Me.ed_tag_lib.EditValue
        nr.t_num = Me.ed_tag_num.EditValue
        nr.t_desc = Me.ed_tag_desc.EditValue
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        ' Clearing first stops an earlier tag_used error from lingering after the number changes.
        Me.ep.ClearErrors()
        Me.vp_tags.Validate()
        ' A used number is tested before the other rules, so the dialog stays open even when every
        ' other field is valid.
        If Not IsNothing(lst_t) AndAlso Me.ed_tag_num.Text.Trim.xIn(lst_t) Then
            Me.ep.SetError(Me.ed_tag_num, My.Resources.tag_used)
        ElseIf Me.vp_tags.GetInvalidControls.Count = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using myProcess As New Process
            myProcess.StartInfo = New ProcessStartInfo(Application.StartupPath & "\MacOper.exe", "-last")
        With myProcess.StartInfo
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .RedirectStandardInput = True
        End With
        myProcess.Start()
        ' Output is read to the end before WaitForExit so that a full output buffer cannot block
        ' the child process.
        Dim sout As String = myProcess.StandardOutput.ReadToEnd
        myProcess.WaitForExit()
        Me.ed_tag_num.EditValue = sout.Trim
        End Using

    End Sub

    Private Sub ed_tag_num_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_tag_num.ButtonClick
        ' The wait form covers the blocking read, and Finally closes it even if GetLastTag throws.
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(WaitForm1))
        Try
            Dim lt_num As String = ReaderWarper.GetLastTag(False, False, False, True, True, True)

            Me.ed_tag_num.EditValue = lt_num
        Finally
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        End Try
    End Sub
End Class
