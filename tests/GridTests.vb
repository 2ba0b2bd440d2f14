Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

Public Class GridTests
    ' uc_tags shows its tags through bs_tags and modifies or deletes the row at bs_tags.Position;
    ' frmMain hides the edit buttons of its grids' navigators with xHasEditButtons, and Xtenssions'
    ' xCurrentId reads the focused row's id.
    <Fact>
    Public Sub Sorted_tags_grid_moves_with_its_navigator_and_keeps_the_binding_source_in_step()
        Using frm As New Form()
            Dim ds As New PrireNo.ds_tags
            ds.tags.AddtagsRow("Portail", "12AB34", "")
            ds.tags.AddtagsRow("Atelier", "12AB35", "")
            ds.tags.AddtagsRow("Magasin", "12AB36", "")
            Dim bs As New BindingSource(ds, "tags")
            Dim gv As New GridView()
            Dim gc As New GridControl() With {.Dock = DockStyle.Fill, .MainView = gv, .DataSource = bs}
            frm.Controls.Add(gc)
            frm.Show()
            gc.xHasEditButtons(False)
            gv.Columns("t_lib").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            Assert.False(gc.EmbeddedNavigator.Buttons.Append.Visible)
            Assert.Equal("Atelier", gv.GetRowCellValue(0, "t_lib"))
            gv.FocusedRowHandle = 0
            gc.EmbeddedNavigator.PerformClick(gc.EmbeddedNavigator.Buttons.Next)
            Assert.Equal("Magasin", gv.GetFocusedRowCellValue("t_lib"))
            Assert.Equal(ds.tags(2).t_id, gv.xCurrentId())
            Assert.Equal(2, bs.Position)

            ' Moving the binding source moves the grid: Portail comes last in name order.
            bs.Position = 0
            Assert.Equal(2, gv.FocusedRowHandle)
        End Using
    End Sub
End Class
