Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.xHelpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

''' <summary>The README's example of DevExpressXtraEditorsxHelpers: GridViewQuickMenu on a grid, a
''' column retitled through its header's Options, a column added and its expression given from its
''' header, the layout saved as "std" from the corner's panel and loaded back with the rows.</summary>
Public Class GridQuickMenuTests
    Shared Sub Click(c As Control, button As MouseButtons, p As Point)
        Dim e As New MouseEventArgs(button, 1, p.X, p.Y, 0)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the item of a column's header menu; fill answers the dialog of type T it opens.</summary>
    Shared Sub MenuItem(Of T As Form)(gv As GridView, dgv As DataGridView, column As Integer, item As String, fill As Action(Of T))
        Dim menu As DevExpress.Utils.Menu.DXPopupMenu = Nothing
        Dim showing As PopupMenuShowingEventHandler = Sub(s, e)
                                                          menu = e.Menu
                                                          e.Allow = False
                                                      End Sub
        Dim answer As EventHandler = Sub(s, e)
                                         Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                         If f IsNot Nothing AndAlso f.Visible Then fill(f)
                                     End Sub
        AddHandler gv.PopupMenuShowing, showing
        Click(dgv, MouseButtons.Right, dgv.GetCellDisplayRectangle(column, -1, False).Location + New Size(5, 5))
        RemoveHandler gv.PopupMenuShowing, showing
        AddHandler Application.Idle, answer
        menu.Items.Single(Function(i) i.Caption = item).PerformClick()
        RemoveHandler Application.Idle, answer
    End Sub

    Shared Sub Ok(f As Form, field As String, text As String)
        f.Controls.Find(field, True).Single().Text = text
        DirectCast(f.Controls.Find("btn_ok", True).Single(), SimpleButton).PerformClick()
    End Sub

    <Fact>
    Public Sub Column_options_an_added_column_s_expression_and_a_saved_layout_that_keeps_the_rows()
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

            ' Header menu: Options retitles the column, Ajouter adds "Total", whose menu takes its expression.
            MenuItem(Of frm_col_options)(gv, dgv, 0, "Options", Sub(f) Ok(f, "ed_caption", "Article"))
            Assert.Equal("Article", gv.Columns("name").Caption)
            MenuItem(Of frm_col_options)(gv, dgv, 0, "Ajouter", Sub(f) Ok(f, "ed_caption", "Total"))
            Dim total = dgv.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Total").Index
            MenuItem(Of DevExpress.XtraEditors.Design.UnboundColumnExpressionEditorForm)(gv, dgv, total, "Expression Editor...",
                Sub(f)
                    f.Controls.OfType(Of TextBox)().Single().Text = "qty * 2"
                    f.AcceptButton.PerformClick()
                End Sub)
            Assert.Equal("80", dgv(total, 0).FormattedValue)

            ' The corner opens the layouts panel: save as "std" through the name field, which no bar covers.
            Click(dgv, MouseButtons.Left, New Point(3, 3))
            Dim popup = Application.OpenForms.OfType(Of GridViewQuickColumnCustomizationPopup)().Single()
            Dim panel = popup.Controls.OfType(Of GridViewQuickMenuForm)().Single()
            Dim nav = DirectCast(panel.Controls.Find("gc", True).Single(), GridControl).EmbeddedNavigator
            nav.PerformClick(nav.Buttons.CustomButtons(1))
            Dim ed_lyname = DirectCast(panel.Controls.Find("ed_lyname", True).Single(), ButtonEdit)
            Dim okAt = popup.PointToClient(ed_lyname.PointToScreen(New Point(ed_lyname.Width - 3, ed_lyname.Height \ 2)))
            Assert.True(popup.ClientRectangle.Contains(okAt))
            Assert.Same(panel, popup.GetChildAtPoint(okAt))
            ed_lyname.Text = "std"
            ed_lyname.PerformClick(ed_lyname.Properties.Buttons(1))
            Assert.True(File.Exists(Path.Combine(dir, "std.glt")))

            ' The panel is gone with its popup, and so is the editor it hung from over the corner: the corner opens it again.
            Application.DoEvents()
            Assert.Same(dgv, gc.GetChildAtPoint(New Point(3, 3)))
            Click(dgv, MouseButtons.Left, New Point(3, 3))
            Application.OpenForms.OfType(Of GridViewQuickColumnCustomizationPopup)().Single().Close()

            ' Loading the layout (its columns fixed left) brings the caption and the expression back, rows kept.
            gv.Columns("name").Caption = "Nom"
            qm.FullLoadGridData(Path.Combine(dir, "std.glt"))
            Application.DoEvents()
            Assert.Equal("Article", gv.Columns("name").Caption)
            Assert.Equal(1, dgv.RowCount)
            Assert.Equal("bolts", dgv(dgv.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Article").Index, 0).FormattedValue)
            Assert.Equal("80", dgv(dgv.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Total").Index, 0).FormattedValue)
        End Using
        Directory.Delete(tmp, True)
    End Sub
End Class
