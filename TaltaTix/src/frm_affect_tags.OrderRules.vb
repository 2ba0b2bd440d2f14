' Lets the user review and reorder the checkpoints of one path, identified by _p_id, pick one of
' three timing options, and save the result as path-to-tag rows. intialiseWithOption prepares the
' form by copying rows from Ds_paths.dd. For op0 it copies them into dd1, whose rows are edited
' one at a time through frm_aff. For op1 to op3 it copies them into p_tags, checks the matching
' option box and prefills the time editors. The move buttons swap tag identity between
' neighbouring p_tags rows, and the option boxes keep one option active and record it in
' _nameOption. Saving replaces every stored row for the path with rows built from p_tags, taking
' times and tolerances from _nameOption.
Imports DevExpress.XtraEditors
Imports PrireNo.ds_paths
Imports System.Windows.Forms
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraNavBar.ViewInfo
Imports CRDal
Imports DevExpress.XtraTreeList
Imports DevExpress.Data
Imports DevExpress.XtraTab
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Actions

Partial Public Class frm_affect_tags
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the ordered checkpoints. The checks run in order: an option must be checked, p_tags
    ''' must hold at least two rows, and the user must confirm. Only then are the stored rows for
    ''' _p_id deleted and rewritten one at a time, and the form closes with OK. Any refusal leaves
    ''' the form open with nothing written.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Tests the boxes rather than _nameOption, because _nameOption keeps its last value after
        ' its box is unchecked.
        If ch_first.Checked = True Or ch_first_last.Checked = True Or ch_no_order.Checked = True Then
            If Ds_paths.p_tags.Count < 2 Then
                If (XtraMessageBox.Show("Un chemin doit avoir 2 points de controle au moins ", "Erreur  ", MessageBoxButtons.OK, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.OK) Then
                End If
            Else
                If (XtraMessageBox.Show("Voulez vous enregistrer ces données ?", "Confirmation ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK) Then
                    If Ds_paths.p_tags.Count > 0 Then
                        ' Removes the existing rows first, so the inserts below replace the path's
                        ' assignment instead of adding to it.
                        ta_path2tags.DeletePid(_p_id)
                        For i As Integer = 0 To ds_paths.p_tags.Count - 1
                            Dim row As p_tagsRow = ds_paths.p_tags.Item(i)
                            Dim prow As path2tagsRow = ds_paths.path2tags.Newpath2tagsRow
                            prow.p_id = _p_id
                            prow.t_id = row.t_id
                            ' Starts at zero so every row, middle rows included, gets a defined
                            ' time; only the first and last rows are overridden below.
                            prow.pt_dtime = 0
                            Select Case _nameOption
                                Case "no_order"
                                    If i = 0 Then
                                        prow.pt_dtime = 0
                                    End If
                                    ' Editor times become minutes: 01:30 gives 30 + 1 * 60 = 90.
                                    ' In this option only the last checkpoint carries a duration.
                                    If i = ds_paths.p_tags.Count - 1 Then
                                        prow.pt_dtime = ed_length1.Time.Minute + ed_length1.Time.Hour * 60
                                    End If
                                    prow.pt_option = "op1"
                                    prow.pt_tol = 0
                                ' The first checkpoint carries the tolerance from ed_tol and the
                                ' last carries the length from ed_length2; middle rows stay at
                                ' zero for both.
                                Case "first"
                                    prow.pt_dtime = 0
                                    prow.pt_tol = 0
                                    If i = 0 Then
                                        prow.pt_dtime = 0
                                        prow.pt_tol = ed_tol.Time.Minute + ed_tol.Time.Hour * 60
                                    End If
                                    If i = ds_paths.p_tags.Count - 1 Then
                                        prow.pt_dtime = ed_length2.Time.Minute + ed_length2.Time.Hour * 60
                                    End If
                                    prow.pt_option = "op2"
                                ' The first row gets the start time from ed_stime and the last row
                                ' gets the end time from ed_etime, both with the tolerance from
                                ' ed_tol2. For example, start 00:10, end 01:00 and tolerance 00:05
                                ' give the first row (10, 5), the last row (60, 5) and middle rows
                                ' (0, 0).
                                Case "first_last"
                                    prow.pt_dtime = 0
                                    prow.pt_tol = 0
                                    If i = 0 Then
                                        prow.pt_dtime = ed_stime.Time.Minute + ed_stime.Time.Hour * 60
                                        prow.pt_tol = ed_tol2.Time.Minute + ed_tol2.Time.Hour * 60
                                    End If
                                    If i = ds_paths.p_tags.Count - 1 Then
                                        prow.pt_dtime = ed_etime.Time.Minute + ed_etime.Time.Hour * 60
                                        prow.pt_tol = ed_tol2.Time.Minute + ed_tol2.Time.Hour * 60
                                    End If
                                    prow.pt_option = "op3"
                            End Select
                            ' pt_order comes from the row's slot. The move buttons never swap
                            ' pt_order, so each position keeps its own order value.
                            prow.pt_order = row.pt_order

                            Ds_paths.path2tags.Addpath2tagsRow(prow)
                            ' Each row goes to the database as soon as it is added, so there is
                            ' one update per checkpoint.
                            ta_path2tags.Update(prow)

                        Next

                    End If

                    ' Setting DialogResult closes the modal form and reports success to the
                    ' caller.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            End If

        Else
            If (XtraMessageBox.Show("Veuillez sélectionnez une option d'affectation ?", "Avertissement ", MessageBoxButtons.OK, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.OK) Then
            End If
        End If

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Formats the gv_p2t columns. For pt_dtime and pt_tol, -1 shows as blank and any other value
    ''' as minutes, so 45 displays "45 minutes ". For pt_order, -1 shows as empty and other values
    ''' keep their default text.
    ''' </summary>
    Private Sub gv_dt2it_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_p2t.CustomColumnDisplayText

        If e.Column.FieldName = "pt_dtime" Then
            If e.Value = -1 Then
                e.DisplayText = " "
            Else
                e.DisplayText = e.Value & " minutes "
            End If
        End If


        If e.Column.FieldName = "pt_tol" Then
            If e.Value = -1 Then
                e.DisplayText = " "
            Else
                e.DisplayText = e.Value & " minutes "
            End If
        End If

        If e.Column.FieldName = "pt_order" Then
            If e.Value = -1 Then
                e.DisplayText = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the selected checkpoint, using bs_order.Position as the index into p_tags.
    ''' AcceptChanges after Delete drops the row from the table, so later indexes and Count no
    ''' longer include it.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles btn_remove.Click
        Try
            If Ds_paths.p_tags.Count > 0 Then
                If bs_order.Current IsNot Nothing Then
                    Ds_paths.p_tags(bs_order.Position).Delete()

                    Ds_paths.p_tags.AcceptChanges()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Edits the time and tolerance of the selected dd1 row in frm_aff. Stored minutes become hh:mm
    ''' text for the dialog: 135 gives Fix(2.25) = 2 and 135 Mod 60 = 15, shown as "02:15". On OK,
    ''' Form2Rows writes the values back and AcceptChanges marks the row unchanged.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        If p_id <> -1 Then
            If bs_time.Current IsNot Nothing Then
                Dim aff_frm As New frm_aff
                aff_frm.p_id = _p_id
                aff_frm.t_id = Ds_paths.dd1(bs_time.Position).t_id
                Dim dtime, tol As Integer
                dtime = Ds_paths.dd1(bs_time.Position).pt_dtime
                tol = Ds_paths.dd1(bs_time.Position).pt_tol

                aff_frm.ed_dtime.EditValue = String.Format("{0:00}:{1:00}", Fix(dtime / 60), dtime Mod 60)
                aff_frm.ed_tol.EditValue = String.Format("{0:00}:{1:00}", Fix(tol / 60), tol Mod 60)

                If aff_frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim row As dd1Row = Ds_paths.dd1(bs_time.Position)
                    aff_frm.Form2Rows(row)
                    Ds_paths.dd1.AcceptChanges()
                End If
            End If
        End If
        ' Runs even when the dialog is cancelled or no row is selected, so the shown length always
        ' matches the current dd1.
        ed_path_length.EditValue = GetPathLength() & " minutes "
    End Sub

    ''' <summary>
    ''' Moves the selected checkpoint up one place by swapping t_lib, t_id and t_num with the row
    ''' above. pt_order, pt_dtime and pt_tol stay with the position, so only the tag identity moves.
    ''' The first row cannot move up.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If bs_order.Current IsNot Nothing Then
            If bs_order.Position <> 0 Then
                Dim ltag_name As String = Ds_paths.p_tags(bs_order.Position).t_lib
                Dim ltag_id As Integer = Ds_paths.p_tags(bs_order.Position).t_id
                Dim ltag_num As Integer = Ds_paths.p_tags(bs_order.Position).t_num

                Ds_paths.p_tags(bs_order.Position).t_lib = Ds_paths.p_tags(bs_order.Position - 1).t_lib
                Ds_paths.p_tags(bs_order.Position).t_id = Ds_paths.p_tags(bs_order.Position - 1).t_id
                Ds_paths.p_tags(bs_order.Position).t_num = Ds_paths.p_tags(bs_order.Position - 1).t_num

                Ds_paths.p_tags(bs_order.Position - 1).t_lib = ltag_name
                Ds_paths.p_tags(bs_order.Position - 1).t_id = ltag_id
                Ds_paths.p_tags(bs_order.Position - 1).t_num = ltag_num
                Ds_paths.p_tags.AcceptChanges()
                ' Moves the cursor with the tag so repeated clicks keep moving the same
                ' checkpoint.
                bs_order.Position -= 1
            End If
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the move-up handler but swaps with the row below. The Count - 1 check stops the last
    ''' row from moving down.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If bs_order.Current IsNot Nothing Then
            If bs_order.Position <> Ds_paths.p_tags.Count - 1 Then
                Dim ltag_name As String = Ds_paths.p_tags(bs_order.Position).t_lib
                Dim ltag_id As Integer = Ds_paths.p_tags(bs_order.Position).t_id
                Dim ltag_num As Integer = Ds_paths.p_tags(bs_order.Position).t_num

                Ds_paths.p_tags(bs_order.Position).t_lib = Ds_paths.p_tags(bs_order.Position + 1).t_lib
                Ds_paths.p_tags(bs_order.Position).t_id = Ds_paths.p_tags(bs_order.Position + 1).t_id
                Ds_paths.p_tags(bs_order.Position).t_num = Ds_paths.p_tags(bs_order.Position + 1).t_num


                Ds_paths.p_tags(bs_order.Position + 1).t_lib = ltag_name
                Ds_paths.p_tags(bs_order.Position + 1).t_id = ltag_id
                Ds_paths.p_tags(bs_order.Position + 1).t_num = ltag_num

                Ds_paths.p_tags.AcceptChanges()
                bs_order.Position += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking this box shows the length editor, records the option and clears the other two
    ''' boxes. Clearing them fires their own handlers, which hide their editors, so only this
    ''' option's editors stay visible.
    ''' </summary>
    Private Sub ch_no_order_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch_no_order.CheckedChanged
        If ch_no_order.Checked Then
            lc_length1.ContentVisible = True

            _nameOption = "no_order"
            ch_first.Checked = False
            ch_first_last.Checked = False

        Else
            lc_length1.ContentVisible = False

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the no-order box: shows the length and tolerance editors and records
    ''' "first".
    ''' </summary>
    Private Sub ch_first_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch_first.CheckedChanged
        If ch_first.Checked Then
            lc_length2.ContentVisible = True
            lc_tol.ContentVisible = True
            _nameOption = "first"
            ch_no_order.Checked = False
            ch_first_last.Checked = False
        Else
            lc_length2.ContentVisible = False
            lc_tol.ContentVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern: shows the start, end and tolerance editors and records "first_last".
    ''' </summary>
    Private Sub ch_first_last_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch_first_last.CheckedChanged
        If ch_first_last.Checked Then
            lc_etime.ContentVisible = True
            lc_stime.ContentVisible = True
            lc_tol2.ContentVisible = True
            _nameOption = "first_last"
            ch_first.Checked = False
            ch_no_order.Checked = False
        Else
            lc_etime.ContentVisible = False
            lc_stime.ContentVisible = False
            lc_tol2.ContentVisible = False
        End If
    End Sub
    Private Sub btn_cancel_Click_1(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Prepares the form for name_option. op0 fills dd1 for the time-editing grid, and op1 to op3
    ''' fill p_tags, check the matching option and prefill the editors. Any other value only clears
    ''' p_tags.
    ''' </summary>
    Public Sub intialiseWithOption(ByVal name_option As String)

        ' Runs before Ds_paths.dd is read; both branches below copy from dd.
        Path2tags()

        Select Case name_option
            Case "op0"
                Dim d1 As dd1Row
                Ds_paths.dd1.Clear()
                For Each row As ddRow In Ds_paths.dd
                    d1 = ds_paths.dd1.Newdd1Row
                    d1.p_id = row.p_id
                    d1.t_id = row.t_id
                    d1.pt_dtime = row.pt_dtime
                    d1.pt_tol = row.pt_tol
                    d1.pt_order = row.pt_order
                    d1.t_lib = row.t_lib
                    d1.t_num = row.t_num

                    Ds_paths.dd1.Adddd1Row(d1)
                Next
                ' Marks the copied rows unchanged so that only later edits count as changes.
                Ds_paths.dd1.AcceptChanges()

            Case "op1"
                tc.SelectedTabPage = tp_ordre
                ' Checking the box fires its handler, which sets the _nameOption that the save
                ' uses.
                ch_no_order.Checked = True
            Case "op2"
                ch_first.Checked = True
                tc.SelectedTabPage = tp_ordre
            Case "op3"
                tc.SelectedTabPage = tp_ordre
                ch_first_last.Checked = True
        End Select
        ' Cleared for every option, so op0 leaves p_tags empty.
        Ds_paths.p_tags.Clear()
        If name_option = "op1" Or name_option = "op2" Or name_option = "op3" Then
            Dim prow As p_tagsRow
            For Each row As ddRow In Ds_paths.dd
                prow = Ds_paths.p_tags.Newp_tagsRow
                prow.p_id = row.p_id
                prow.t_id = row.t_id
                prow.pt_dtime = row.pt_dtime
                prow.pt_tol = row.pt_tol
                prow.pt_order = row.pt_order
                prow.t_lib = row.t_lib
                prow.t_num = row.t_num

                Ds_paths.p_tags.Addp_tagsRow(prow)

            Next
            Ds_paths.p_tags.AcceptChanges()

            ' Ds_paths.dd.Last and First throw on an empty table, so op1 to op3 need at least one
            ' row in dd. The last row's time prefills the length and end editors, for example 90
            ' becomes "01:30".
            Dim lrow As ddRow = Ds_paths.dd.Last
            ed_length1.Time = String.Format("{0:00}:{1:00}", Fix(lrow.pt_dtime / 60), lrow.pt_dtime Mod 60)
            ed_length2.Time = String.Format("{0:00}:{1:00}", Fix(lrow.pt_dtime / 60), lrow.pt_dtime Mod 60)
            ed_etime.Time = String.Format("{0:00}:{1:00}", Fix(lrow.pt_dtime / 60), lrow.pt_dtime Mod 60)
            ed_tol2.Time = String.Format("{0:00}:{1:00}", Fix(lrow.pt_tol / 60), lrow.pt_tol Mod 60)
            lrow = Nothing
            ' The first row supplies the start time and the tolerance shown in ed_tol, matching
            ' the rows the save writes these values to.
            Dim frow As ddRow = Ds_paths.dd.First
            ed_stime.Time = String.Format("{0:00}:{1:00}", Fix(frow.pt_dtime / 60), frow.pt_dtime Mod 60)

            ed_tol.Time = String.Format("{0:00}:{1:00}", Fix(frow.pt_tol / 60), frow.pt_tol Mod 60)
            frow = Nothing


        End If

    End Sub

    ''' <summary>
    ''' Commits any pending edit on bs_tags when the order page is shown.
    ''' </summary>
    Private Sub tc_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged
        Select Case tc.SelectedTabPage.Name
            Case "tp_ordre"
                bs_tags.EndEdit()

        End Select
    End Sub

    ''' <summary>
    ''' The path length is the largest pt_dtime in dd1, so values 0, 45 and 120 give 120. Because it
    ''' starts at 0, an empty table or one holding only -1 values returns 0.
    ''' </summary>
    Public Function GetPathLength() As Integer
        Dim l_dtime As Integer
        Dim alist = (From i In Ds_paths.dd1)
        l_dtime = 0
        For i As Integer = 0 To alist.Count - 1
            If alist.ElementAt(i).pt_dtime > l_dtime Then
                l_dtime = alist.ElementAt(i).pt_dtime
            End If
        Next

        Return l_dtime

    End Function
End Class
