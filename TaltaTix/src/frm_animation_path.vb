Imports Crainiate.ERM4

''' <summary>
''' Shows a path's checkpoints, in their pass order, on a circle, with an arrow (ArrowAnimation)
''' going round them.
''' </summary>
Public Class frm_animation_path
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property P_id As Integer
    Friend ReadOnly dg As New Diagram With {.Dock = DockStyle.Fill}
    Friend ReadOnly Ds_paths As New PrireNo.ds_paths
    Friend ReadOnly anim As New ArrowAnimation

    Public Sub New()
        Text = "Animation du chemin"
        ClientSize = New Size(620, 580)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(dg)
    End Sub

    Private Sub frm_animation_path_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Rows come sorted by pass time, with pt_order breaking ties, so index i is the
        ' checkpoint's rank round the circle.
        Dim da As New OleDb.OleDbDataAdapter("SELECT path2tags.pt_id, path2tags.p_id, path2tags.t_id, path2tags.pt_dtime, path2tags.pt_tol, path2tags.pt_order, path2tags.pt_option, tags.t_lib, tags.t_num FROM path2tags INNER JOIN tags ON path2tags.t_id = tags.t_id WHERE path2tags.p_id = ? ORDER BY path2tags.pt_dtime, path2tags.pt_order", My.Settings.conn)
        da.SelectCommand.Parameters.Add("p_id", OleDb.OleDbType.Integer).Value = P_id
        da.Fill(Ds_paths.dd)
        ' The checkpoints stand on the circle the arrow goes round: the point (180, 150) turned
        ' about (300, 270).
        For i As Integer = 0 To Ds_paths.dd.Count - 1
            ' Each checkpoint gets an equal share of the full turn. Example with four rows: i = 2
            ' turns 180 degrees, the origin lands on (240, 240), and the shape's center is (420,
            ' 390). An empty path adds no shape, so the division by Count never runs.
            Dim m As New Drawing2D.Matrix()
            m.RotateAt(i * 360.0F / Ds_paths.dd.Count, New PointF(120, 120))
            dg.Elements.Add(New Shape With {.Center = New PointF(180 + m.OffsetX, 150 + m.OffsetY), .Size = New SizeF(60, 40), .BorderColor = Color.SteelBlue,
                                            .Text = Ds_paths.dd(i).t_lib & vbCrLf & Ds_paths.dd(i).pt_dtime & " min"})
        Next
        ' The outline points along +x, with its tip at (24, 0), a shaft from -20 to 8 and a head
        ' 28 units tall.
        Dim arrow As New Shape With {.Outline = {New PointF(-20, -6), New PointF(8, -6), New PointF(8, -14), New PointF(24, 0), New PointF(8, 14), New PointF(8, 6), New PointF(-20, 6)}}
        dg.Elements.Add(arrow)
        anim.Elements.Add(arrow)
    End Sub

    Private Sub frm_animation_path_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown follows Load, so the animation starts only once every shape is in dg.
        anim.Start(dg)
    End Sub

    Private Sub frm_animation_path_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The animation started in Shown is stopped here when the form closes.
        anim.Stop()
    End Sub
End Class
