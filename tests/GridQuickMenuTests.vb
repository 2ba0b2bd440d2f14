Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.xHelpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

''' <summary>The README's example of 002: GridViewQuickMenu on a grid, a column retitled through
''' its header's Options, the layout saved as "std" from the corner's panel and loaded back.</summary>
Public Class GridQuickMenuTests
    Shared Sub Click(c As Control, button As MouseButtons, p As Point)
        Dim e As New MouseEventArgs(button, 1, p.X, p.Y, 0)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Next
        Application.DoEvents()
    End Sub

    Shared Sub RetitleInOptions(sender As Object, e As EventArgs)
        Dim f = Application.OpenForms.OfType(Of frm_col_options)().FirstOrDefault()
        If f Is Nothing Then Return
        f.Controls.Find("ed_caption", True).Single().Text = "Article"
        DirectCast(f.Controls.Find("btn_ok", True).Single(), SimpleButton).PerformClick()
    End Sub

    <Fact>
    Public Sub Column_options_retitle_a_column_and_a_saved_layout_brings_it_back()
        Dim tmp = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim dir = Path.Combine(tmp, "orders")
        Dim dt As New DataTable()
        dt.Columns.Add("name") : dt.Columns.Add("qty", GetType(Integer))
        dt.Rows.Add("bolts", 40)
        Using frm As New Form With {.Size = New Size(500, 300)}
            Dim gv As New GridView()
            Dim gc As New GridControl With {.Dock = DockStyle.Fill, .MainView = gv, .DataSource = dt}
            frm.Controls.Add(gc)
            Dim qm As New GridViewQuickMenu(gv, dir)
            frm.Show()
            Dim dgv = gc.Controls.OfType(Of DataGridView)().Single()

            ' Header menu, Options: the dialog retitles the column.
            Dim menu As DevExpress.Utils.Menu.DXPopupMenu = Nothing
            AddHandler gv.PopupMenuShowing, Sub(s, e)
                                                menu = e.Menu
                                                e.Allow = False
                                            End Sub
            Click(dgv, MouseButtons.Right, dgv.GetCellDisplayRectangle(0, -1, False).Location + New Size(5, 5))
            AddHandler Application.Idle, AddressOf RetitleInOptions
            menu.Items.Single(Function(i) i.Caption = "Options").PerformClick()
            RemoveHandler Application.Idle, AddressOf RetitleInOptions
            Assert.Equal("Article", gv.Columns("name").Caption)

            ' The corner opens the layouts panel: save as "std".
            Click(dgv, MouseButtons.Left, New Point(3, 3))
            Dim panel = Application.OpenForms.OfType(Of GridViewQuickColumnCustomizationPopup)().Single().Controls.OfType(Of GridViewQuickMenuForm)().Single()
            Dim nav = DirectCast(panel.Controls.Find("gc", True).Single(), GridControl).EmbeddedNavigator
            nav.PerformClick(nav.Buttons.CustomButtons(1))
            Dim ed_lyname = DirectCast(panel.Controls.Find("ed_lyname", True).Single(), ButtonEdit)
            ed_lyname.Text = "std"
            ed_lyname.PerformClick(ed_lyname.Properties.Buttons(1))
            Assert.True(File.Exists(Path.Combine(dir, "std.glt")))

            gv.Columns("name").Caption = "Nom"
            qm.FullLoadGridData(Path.Combine(dir, "std.glt"))
            Assert.Equal("Article", gv.Columns("name").Caption)
        End Using
        Directory.Delete(tmp, True)
    End Sub
End Class
