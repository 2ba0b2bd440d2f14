''' <summary>
''' Adds one checkpoint to a path: the checkpoint's pass time and tolerance (frm_aff's editors),
''' saved as a path2tags row of the path.
''' </summary>
Public Class frm_path_tags
    Inherits frm_aff

    Public Property position As Integer

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        first_tag = isFirstTag
        MyBase.OnLoad(e)
    End Sub

    Public Sub saveData(ByVal p_id As Integer)
        Dim ds As New PrireNo.ds_paths
        Dim d1 As PrireNo.ds_paths.dd1Row = ds.dd1.Newdd1Row
        Me.p_id = p_id
        Form2Rows(d1)
        Dim row As PrireNo.ds_paths.path2tagsRow = ds.path2tags.Newpath2tagsRow
        row.p_id = p_id
        row.t_id = d1.t_id
        row.pt_dtime = d1.pt_dtime
        row.pt_tol = d1.pt_tol
        row.pt_order = d1.pt_order
        row.pt_option = "op0"
        ds.path2tags.Addpath2tagsRow(row)
        Call New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter().Update(row)
    End Sub
End Class
