' Lists tag rows in a grid and lets the user add, edit or delete them, with each change written to
' the database through the tags table adapter and then accepted in the dataset. The constructor
' loads employees once to collect their distinct trimmed tag values. Add and edit pass the edit
' dialog a list of taken numbers built from those values and the other tag rows. Delete first asks
' path2tags whether the tag is still assigned. Load fills the tags table and hands the same
' adapter and dataset to cpncomm.
Imports DevExpress.XtraEditors

Public Class frm_tags
    ''' <summary>
    ''' Holds employee tag values; DoModif rebuilds it and widens it with other tag numbers.
    ''' </summary>
    Private _lis_t As List(Of String)
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Employees are read only here, so DoModif rebuilds its list from this same snapshot
        ' without querying again.
        ta_emps.Fill(ds_emps.emps)
        If ds_emps.emps.Count > 0 Then
            _lis_t = ((From q In ds_emps.emps Select q.e_tag.Trim).Distinct).ToList
        Else
            _lis_t = New List(Of String)
        End If
    End Sub
    Private Sub bbtn_add_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add.ItemClick
        DoAdd()
    End Sub
    Public Sub DoAdd()
        Dim fr As New frm_tags_edit
        ' Forbidden numbers are the employee tags plus every tag's number.
        fr.lst_t = _lis_t.Union(From q In Ds_tags.tags Select q.t_num.Trim).ToList
        If fr.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim row As PrireNo.ds_tags.tagsRow = Ds_tags.tags.NewtagsRow()
            fr.Form2Row(row)
            Ds_tags.tags.AddtagsRow(row)
            ta_tags.Update(row)
            ' After the insert, t_id is set from getLast. AcceptChanges then clears the change
            ' that assignment leaves, so a later Update does not send the row again.
            row.t_id = ta_tags.getLast()
            Ds_tags.tags.AcceptChanges()
        End If
    End Sub
    Public Sub DoModif()
        If Ds_tags.tags.Count > 0 Then
            Using fr As New frm_tags_edit
                If ds_emps.emps.Count > 0 Then
                    _lis_t = ((From q In ds_emps.emps Select q.e_tag.Trim).Distinct).ToList
                Else
                    _lis_t = New List(Of String)
                End If
                Dim row As PrireNo.ds_tags.tagsRow = Ds_tags.tags(bs_tags.Position)
                ' The edited row's own number is left out so it can be kept. For example, editing
                ' T5 with tags T5 and T6 adds only T6.
                _lis_t = _lis_t.Union(((From q In Ds_tags.tags Where q.t_num <> row.t_num Select q.t_num.Trim).Distinct).ToList).ToList
                fr.lst_t = _lis_t
                With row
                    fr.ed_tag_lib.EditValue = .t_lib
                    fr.ed_tag_num.EditValue = .t_num
                    fr.ed_tag_desc.EditValue = .t_desc
                End With
                If fr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    fr.Form2Row(row)
                    ta_tags.Update(row)
                    Ds_tags.tags.AcceptChanges()
                End If
            End Using
        End If
    End Sub
    Public Sub DoDel()
        If Ds_tags.tags.Count > 0 Then
            Dim nbp As Integer? = ta_path2tags.FindTag(Ds_tags.tags(bs_tags.Position).t_id)
            ' If FindTag returns Nothing, this comparison is not True, so the code takes the
            ' delete branch.
            If nbp > 0 Then
                If XtraMessageBox.Show(My.Resources.Resources.p_assigned, My.Resources.Resources.syrevan_name, MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                End If
            Else
                If XtraMessageBox.Show(My.Resources.Resources.delete_dep, My.Resources.Resources.syrevan_name, MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                    ' The database row is removed by id first. AcceptChanges then finalises the
                    ' local removal without another Update.
                    ta_tags.DoDel(Ds_tags.tags(bs_tags.Position).t_id)
                    bs_tags.RemoveCurrent()
                    bs_tags.EndEdit()
                    Ds_tags.tags.AcceptChanges()
                End If
            End If
        End If
    End Sub
    Private Sub bbtn_tags_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_tags.ItemClick
        DoModif()
    End Sub
    Private Sub bbtn_delete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_delete.ItemClick
        DoDel()
    End Sub
    Private Sub frm_tags_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ta_tags.Fill(Ds_tags.tags)
        cpncomm.ta_tags = ta_tags
        cpncomm.ds_tags = Ds_tags
    End Sub
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        hitInfo = view.CalcHitInfo(DirectCast(e, DevExpress.Utils.DXMouseEventArgs).Location)
        ' Double-clicks on headers or empty space are ignored.
        If hitInfo.InRow Then
            DoModif()
        End If
    End Sub
End Class
