' Edits the checkpoint tags of one route (p_id) and the pass time at each. Tags are timed one at a
' time through the frm_aff dialog and kept in the in-memory table dd1, which refuses a second row
' with the same pass time; deleting a row can shift later times so that their gaps are kept.
' Nothing reaches the database until btn_valid, which replaces the route's saved path2tags rows
' with dd1 and reads dd, filled by Path2tags, to decide whether an empty list should clear them.
' The btn_affect button copies the tags checked in gv_tags1 into p_tags, numbered in the order
' they were added.
Imports PrireNo
Imports PrireNo.ds_paths
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Data.OleDb
Imports PrireNo.ds_paths.dd1DataTable
Imports CRLibrary.clsFonctionUtile

Imports System.Data.Common
Imports System.Data

Partial Public Class frm_affect_tags
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property isModif() As Boolean
        Get
            Return _isModif
        End Get
        Set(ByVal value As Boolean)
            _isModif = value
        End Set
    End Property
    Private _selection As GridCheckMarksSelection
    Friend ReadOnly Property Selection() As GridCheckMarksSelection
        Get
            Return _selection
        End Get
    End Property
    Private _selection2 As GridCheckMarksSelection
    Friend ReadOnly Property Selection2() As GridCheckMarksSelection
        Get
            Return _selection2
        End Get
    End Property
    Friend ReadOnly Property Selection3() As GridCheckMarksSelection
        Get
            Return _selection
        End Get
    End Property
    Public Property position() As Integer
        Get
            Return _position
        End Get
        Set(ByVal value As Integer)
            _position = value
        End Set
    End Property
    Public Property t_id() As Integer
        Get
            Return _t_id
        End Get
        Set(ByVal value As Integer)
            _t_id = value
        End Set
    End Property
    Public Property old_t_id() As Integer
        Get
            Return _old_t_id
        End Get
        Set(ByVal value As Integer)
            _old_t_id = value
        End Set
    End Property
    Public Property isFirstTag() As Boolean
        Get
            Return _isFirstTag
        End Get
        Set(ByVal value As Boolean)
            _isFirstTag = value
        End Set
    End Property
    ''' <summary>
    ''' A value of -1 blocks adding tags in btn_affect_tags_Click, and Path2tags binds this value as
    ''' its query parameter.
    ''' </summary>
    Public Property p_id() As Integer
        Get
            Return _p_id
        End Get
        Set(ByVal value As Integer)
            _p_id = value
        End Set
    End Property
    Public Property nameOption() As String
        Get
            Return _nameOption
        End Get
        Set(ByVal value As String)
            _nameOption = value
        End Set
    End Property
    Private Sub frm_affect_tags_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.ta_tagss.Fill(Me.Ds_tags.tags)

        Me.ta_tagss.Fill(Me.Ds_tags.tags)

        Me.ta_tags.Fill(Me.Ds_paths.tags)


        ' Adds a check box column to gv_tags1, placed first and kept narrow; btn_affect reads the
        ' checked rows from this selection.
        _selection2 = New GridCheckMarksSelection(gv_tags1)
        Selection2.CheckMarkColumn.VisibleIndex = 0
        Selection2.CheckMarkColumn.MaxWidth = 10
        ' Each layout item is shown only while its option box is checked, and these lines set that
        ' state when the form loads.
        Me.lc_length1.ContentVisible = Me.ch_no_order.Checked
        Me.lc_length2.ContentVisible = Me.ch_first.Checked
        Me.lc_etime.ContentVisible = Me.ch_first_last.Checked
        Me.lc_stime.ContentVisible = Me.ch_first_last.Checked
        Me.lc_tol.ContentVisible = Me.ch_first.Checked
        Me.lc_tol2.ContentVisible = Me.ch_first_last.Checked
        Me.ed_path_length.EditValue = Me.GetPathLength() & " minutes "
    End Sub
    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
    End Sub
    Private Sub btn_affect_tags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_affect_tags.Click
        If Me.p_id <> -1 Then
            If Ds_tags.tags.Count > 0 Then


                ' The tag is read from Ds_tags.tags at the binding source's position, so the two
                ' must list the rows in the same order for the right tag to be used.
                If bs_tagss.Current IsNot Nothing Then
                    Dim f As New frm_aff
                    f.p_id = Me.p_id
                    f.t_id = Me.Ds_tags.tags(bs_tagss.Position).t_id

                    ' An empty list means this tag will be the route's first checkpoint, and the
                    ' dialog is told so.
                    If Me.Ds_paths.dd1.Count = 0 Then
                        f.first_tag = True
                    End If

                    If (f.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        Dim newRow = Me.Ds_paths.dd1.Newdd1Row
                        f.Form2Rows(newRow)
                        newRow.t_lib = Me.Ds_tags.tags(bs_tagss.Position).t_lib
                        ' Pass times must be unique. If rows exist at 0 and 15 minutes, a new row
                        ' at 15 gets the error message and is not added.
                        Dim sameTime = From X In Me.Ds_paths.dd1 Where X.pt_dtime = newRow.pt_dtime
                        If sameTime.Count <> 0 Then
                            If (DevExpress.XtraEditors.XtraMessageBox.Show("Impossible d avoir 2 tag avec le même temps de passage",
                                                               "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.OK) Then
                            End If
                        Else
                            Me.Ds_paths.dd1.Adddd1Row(newRow)

                            ' Accepting at once leaves every row Unchanged, so a later Delete
                            ' keeps the row in the table until the next AcceptChanges, and the
                            ' delete handler depends on that.
                            Me.Ds_paths.dd1.AcceptChanges()
                        End If

                    End If
                End If
            End If
        End If
        ' This runs whether or not a row was added, so the shown length also refreshes after a
        ' cancel or a refused time.
        Me.ed_path_length.EditValue = Me.GetPathLength() & " minutes "
    End Sub

    Sub Path2tags()

        ' OleDb binds the ? placeholder by position, so the name p4 given below carries no
        ' meaning. Rows come back sorted by pt_order.
        Dim sSQL As String = "SELECT path2tags.pt_id, path2tags.p_id, path2tags.t_id, path2tags.pt_dtime,path2tags.pt_tol,path2tags.pt_order,path2tags.pt_option ,tags.t_lib, tags.t_num  FROM path2tags INNER JOIN tags ON path2tags.t_id = tags.t_id Where path2tags.p_id = ? Order by path2tags.pt_order"
        Dim da As New OleDb.OleDbDataAdapter(sSQL, My.Settings.conn)
        Dim params = da.SelectCommand.Parameters

        If Me._p_id <> 0 Then
            params.Add("p4", OleDbType.Integer).Value = Me._p_id
        Else
            params.Add("p4", OleDbType.Integer).Value = 0
        End If
        params = Nothing
        ' Clearing first leaves dd holding only this route's rows instead of merging them with an
        ' earlier load.
        Me.Ds_paths.dd.Clear()
        da.Fill(Me.Ds_paths.dd)

    End Sub


    ''' <summary>
    ''' Only the shown text changes, and the bound values stay numeric.
    ''' </summary>
    Private Sub gv_p2itCustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_p2t.CustomColumnDisplayText
        If e.Column.FieldName = "pt_dtime" Then
            e.DisplayText = e.Value & " minutes "
        End If
        If e.Column.FieldName = "pt_tol" Then
            e.DisplayText = e.Value & " minutes "
        End If

    End Sub
    ''' <summary>
    ''' Call this after a row at pos has been deleted and accepted, so that pos holds the row that
    ''' followed it. That row takes the deleted row's time, and each later row keeps its old gap to
    ''' the row before it. For times 0,10,25,40 with pos 1 deleted, the rows 0,25,40 become 0,10,25.
    ''' The p_id argument is not used.
    ''' </summary>
    Public Sub refrechDtime(ByVal p_id As Integer, ByVal old_dtime As Integer, ByVal pos As Integer)
        If Me.Ds_paths.dd1.Count > 0 Then
            Dim min_dtime As Integer = Me.Ds_paths.dd1(0).pt_dtime
            Dim length As Integer = Me.Ds_paths.dd1.Count
            Dim last_dtime As Integer = Me.Ds_paths.dd1(pos).pt_dtime


            ' last_dtime still holds this row's original time, which the first gap below needs.
            Me.Ds_paths.dd1(pos).pt_dtime = old_dtime
            For i = pos + 1 To Me.Ds_paths.dd1.Count - 1
                Dim cur_d_time = Me.Ds_paths.dd1(i).pt_dtime

                ' The new time is the previous row's new time plus the original gap. For example,
                ' 10 + (40 - 25) gives 25.
                Me.Ds_paths.dd1(i).pt_dtime = Me.Ds_paths.dd1(i - 1).pt_dtime + (cur_d_time - last_dtime)

                If i = Me.Ds_paths.dd1.Count - 1 Then Return
                last_dtime = cur_d_time
            Next

        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If Me.Ds_paths.dd1.Count > 0 Then
            If Me.bs_time.Current IsNot Nothing Then
                If (DevExpress.XtraEditors.XtraMessageBox.Show("Procéder à la suppression?",
                                                           "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK) Then
                    ' Deleting the first row shifts every remaining row. With times 0,10,25, the
                    ' rows 10,25 become 0,15, so the route still starts at the old first time.
                    If (Me.bs_time.Position = 0) Then ' si c'est le premier pointage

                        Dim old_dtime = Me.Ds_paths.dd1(Me.bs_time.Position).pt_dtime
                        Me.Ds_paths.dd1(Me.bs_time.Position).Delete()
                        ' Accepting the delete here removes the row, so the indexes shift before
                        ' refrechDtime treats pos as the next row. When the only row is deleted,
                        ' dd1 is empty and refrechDtime does nothing.
                        Me.Ds_paths.dd1.AcceptChanges()
                        Me.refrechDtime(Me.p_id(), old_dtime, 0)
                        Me.Ds_paths.dd1.AcceptChanges()
                    Else
                        ' The last row has no rows after it, so it is deleted without shifting any
                        ' times.
                        If (Me.bs_time.Position = Me.Ds_paths.dd1.Count - 1) Then
                            Me.Ds_paths.dd1(Me.bs_time.Position).Delete()
                            Me.Ds_paths.dd1.AcceptChanges()
                        Else
                            ' For a middle row, the user chooses between closing the gap and
                            ' keeping the later times as they are.
                            If (DevExpress.XtraEditors.XtraMessageBox.Show("Voulez vous décalez les temps du passage ", "Décalage du temps de passage ", MessageBoxButtons.YesNo,
                                 MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes) Then

                                Dim old_dtime = Me.Ds_paths.dd1(Me.bs_time.Position).pt_dtime
                                Dim pos = Me.bs_time.Position
                                Me.Ds_paths.dd1(Me.bs_time.Position).Delete()
                                Me.Ds_paths.dd1.AcceptChanges()
                                Me.refrechDtime(Me.p_id(), old_dtime, pos)
                                Me.Ds_paths.dd1.AcceptChanges()
                            Else
                                Me.Ds_paths.dd1(Me.bs_time.Position).Delete()
                                Me.Ds_paths.dd1.AcceptChanges()
                            End If
                        End If
                    End If
                    Me.Ds_paths.dd1.AcceptChanges()
                End If
            End If
        End If
    End Sub

    Private Sub btn_valid_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        If (DevExpress.XtraEditors.XtraMessageBox.Show("Voulez vous enregistrer ces données ?",
                                                           "Confirmation ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK) Then
            ' The saved rows for this route are all removed first, and then every row in the list
            ' is inserted again. An empty list clears only a route timed here (op0): the checkpoints
            ' of a route ordered on the other tab never enter this list, and are kept.
            If Me.Ds_paths.dd1.Count > 0 OrElse Me.Ds_paths.dd.Any(Function(r) r.pt_option = "op0") Then
                ' The route's saved rows are deleted before the loop, so each row in dd1 is
                ' written as a new insert.
                Me.ta_path2tags.DeletePid(Me._p_id)
                For i = 0 To Me.Ds_paths.dd1.Count - 1
                    Dim oRow = Me.Ds_paths.dd1(i)
                    Dim p2tRow = Me.Ds_paths.path2tags.Newpath2tagsRow
                    p2tRow.p_id = Me._p_id
                    p2tRow.t_id = oRow.t_id
                    p2tRow.pt_dtime = oRow.pt_dtime
                    p2tRow.pt_tol = oRow.pt_tol
                    p2tRow.pt_option = "op0"
                    p2tRow.pt_order = oRow.pt_order
                    Me.Ds_paths.path2tags.Addpath2tagsRow(p2tRow)
                    ' Each row is sent to the database as soon as it is added, one Update per
                    ' checkpoint, marked op0 and keeping its pt_order.
                    Me.ta_path2tags.Update(p2tRow)

                Next
            End If

            ' After the confirmation, the form closes with OK whether or not any rows were
            ' written.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If
    End Sub

    ''' <summary>
    ''' Each checked tag becomes a p_tags row for this route, with pass time and tolerance set to 0.
    ''' Any exception ends the loop without a message, and rows added before it stay in place.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_affect.Click
        Try
            Dim old_path_selected As New List(Of String)

            For i = 0 To Selection2.SelectedCount - 1
                Dim p_tagsRow As ds_paths.p_tagsRow = Me.Ds_paths.p_tags.Newp_tagsRow()
                ' Columns are read by position, with 0, 1 and 2 taken as id, label and number. The
                ' id is set from its string form.
                p_tagsRow.t_id = (TryCast(_selection2.GetSelectedRow(i), DataRowView)(0)).ToString
                p_tagsRow.t_lib = TryCast(_selection2.GetSelectedRow(i), DataRowView)(1).ToString()
                p_tagsRow.t_num = TryCast(_selection2.GetSelectedRow(i), DataRowView)(2).ToString

                p_tagsRow.p_id = Me._p_id
                p_tagsRow.pt_dtime = 0
                p_tagsRow.pt_tol = 0
                Me.Ds_paths.p_tags.Addp_tagsRow(p_tagsRow)
                Me.Ds_paths.p_tags.AcceptChanges()
                ' The order is set after the row is added, so it is zero-based in the order added.
                ' If p_tags already held 2 rows, the new one gets Count 3 minus 1, which is 2.
                p_tagsRow.pt_order = Me.Ds_paths.p_tags.Count - 1
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
