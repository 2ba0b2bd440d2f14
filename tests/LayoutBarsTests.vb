Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports Xunit

' One test at a time: the assembly attribute stands in GridTests.vb.

Public Class LayoutBarsTests
    <Fact>
    Public Sub Option_form_places_its_choice_in_the_captioned_frame_and_closes_with_the_option()
        Using frm As New TaltaTix.frm_affect_option()
            frm.Show()
            Dim ctl = Function(name As String) frm.Controls.Find(name, True).Single()
            ' The choice fills the "Définir comme :" frame under its caption; the buttons share the last
            ' row. The 397 x 185 design stretches to the size the layout control has on this screen.
            Dim lc = ctl("LayoutControl1")
            Dim sx = lc.ClientSize.Width / 397, sy = lc.ClientSize.Height / 185
            Dim place = Function(x As Integer, y As Integer, w As Integer, h As Integer) Rectangle.FromLTRB(
                CInt(Math.Round(x * sx)), CInt(Math.Round(y * sy)), CInt(Math.Round((x + w) * sx)), CInt(Math.Round((y + h) * sy)))
            Assert.Equal(place(5, 25, 387, 129), ctl("rg").Bounds)
            Assert.Equal(place(275, 161, 45, 22), ctl("btn_valid").Bounds)

            ' The user confirms the first option, a checkpoint.
            CType(ctl("btn_valid"), SimpleButton).PerformClick()
            Assert.Equal(0, frm.IsOption)
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub Only_ticked_employees_of_the_department_tree_are_selected()
        Dim t As New DataTable()
        t.Columns.Add("id") : t.Columns.Add("pid") : t.Columns.Add("img", GetType(Integer)) : t.Columns.Add("lib")
        t.Rows.Add("d1", "", 0, "Siège")
        t.Rows.Add("d2", "d1", 0, "Accueil")
        t.Rows.Add("e15", "d2", 1, "Ali")
        t.Rows.Add("e16", "d1", 1, "Sara")
        Using frm As New Form(), tree As New TreeList() With {.KeyFieldName = "id", .ParentFieldName = "pid", .DataSource = t}
            tree.OptionsView.ShowCheckBoxes = True
            frm.Controls.Add(tree)
            frm.Show()
            Assert.Same(tree.FindNodeByFieldValue("id", "d1"), tree.FindNodeByFieldValue("id", "d2").ParentNode)

            ' The user ticks the Accueil department and Ali in it.
            Dim view = tree.Controls.OfType(Of TreeView)().Single()
            view.Nodes(0).Nodes(0).Checked = True
            view.Nodes(0).Nodes(0).Nodes(0).Checked = True

            Dim sel As New TaltaTix.GetSelectedDeps()
            tree.NodesIterator.DoOperation(sel)
            Assert.Equal({"15"}, sel.EidList)
        End Using
    End Sub
End Class
