Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports Xunit

<Collection("The program's settings")>
Public Class LayoutBarsTests
    <Fact>
    Public Sub Path_form_places_its_editors_beside_their_captions_and_takes_the_typed_path()
        Using frm As New TaltaTix.frm_path_edit()
            frm.Show()
            Dim ctl = Function(name As String) frm.Controls.Find(name, True).Single()
            ' Each editor fills its row right of its caption, which takes its designed 60 pixels or more if its text
            ' needs it, both alike; the buttons share the last row, each as wide as its text needs.
            ' The 289 x 74 design stretches to the size the layout control has on this screen.
            Dim lc = ctl("LayoutControl1")
            Dim sx = lc.ClientSize.Width / 289, sy = lc.ClientSize.Height / 74
            Dim place = Function(x As Integer, y As Integer, w As Integer, h As Integer) Rectangle.FromLTRB(
                CInt(Math.Round(x * sx)), CInt(Math.Round(y * sy)), CInt(Math.Round((x + w) * sx)), CInt(Math.Round((y + h) * sy)))
            Dim editor = ctl("ed_path_lib").Bounds
            Assert.True(editor.Left >= place(67, 2, 220, 20).Left)
            Assert.Equal(Rectangle.FromLTRB(editor.Left, place(67, 2, 220, 20).Top, place(67, 2, 220, 20).Right, place(67, 2, 220, 20).Bottom), editor)
            Assert.Equal(Rectangle.FromLTRB(editor.Left, place(67, 26, 220, 20).Top, editor.Right, place(67, 26, 220, 20).Bottom), ctl("ed_path_desc").Bounds)
            Assert.Equal(place(173, 50, 43, 22).Top, ctl("btn_valid").Top)
            Assert.True(ctl("btn_valid").Width >= ctl("btn_valid").GetPreferredSize(Size.Empty).Width)

            CType(ctl("ed_path_lib"), TextEdit).EditValue = "Ronde nord"
            CType(ctl("ed_path_desc"), TextEdit).EditValue = "Parking et quais"
            CType(ctl("btn_valid"), SimpleButton).PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)

            Dim row = New PrireNo.ds_paths().paths.NewpathsRow()
            frm.Form2Row(row)
            Assert.Equal("Ronde nord", row.p_lib)
            Assert.Equal("Parking et quais", row.p_desc)
        End Using
    End Sub

    <Fact>
    Public Sub Itinerary_form_plans_by_date_while_its_date_tab_is_shown()
        ' The form reads its itineraries from a copy of the shipped database.
        Dim db = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), db, True)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
        Using frm As New TaltaTix.frm_affect_it()
            frm.Show()
            Dim tc = CType(frm.Controls.Find("XtraTabControl2", True).Single(), DevExpress.XtraTab.XtraTabControl)
            tc.SelectedTabPage = frm.tp_date
            Assert.True(frm.isOption2)
            tc.SelectedTabPage = frm.tp_nbre_rep
            Assert.False(frm.isOption2)
        End Using
        IO.File.Delete(db)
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

    <Fact>
    Public Sub Login_captions_relabelled_from_English_to_French_keep_the_room_they_need()
        Dim db = IO.Path.GetTempFileName(), ui = Threading.Thread.CurrentThread.CurrentUICulture
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), db, True)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
        ' The user picks Langue > English, the login is laid out in English (here again by the error that Entrer
        ' shows with no user), then Langue > Français.
        Try
            Using f As New TaltaTix.frm_users()
                f.Show()
                f.ed_lang.EditValue = "en-GB"
                f.btn_ok.PerformClick()
                f.ed_lang.EditValue = "fr-FR"
                Assert.Equal("Mot de passe", f.lci_psw.Text)
                Assert.True(f.ed_psw.Left >= TextRenderer.MeasureText(f.lci_psw.Text, f.LayoutControl1.Font).Width)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = ui
            IO.File.Delete(db)
        End Try
    End Sub

    <Fact>
    Public Sub Main_window_page_headers_stand_whole_in_one_column_and_open_their_page()
        Dim db = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), db, True)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
        IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(TaltaTix.frm_main).Assembly.Location), "rpts")) ' as beside the program
        ' The administrator logs in (every page shown) and the main window opens, as Program.LunchProgSplash opens it.
        Dim login As New TaltaTix.frm_users
        login.Show()
        login.ed_u_id.EditValue = login.ds.syrevan_user.Single(Function(u) u.u_name = "admin").u_id
        login.ed_psw.EditValue = "admin"
        login.btn_ok.PerformClick()
        Dim um As New TaltaTix.UserManagementClass(CInt(login.ed_u_id.EditValue), login.ds)
        Dim mf As New TaltaTix.frm_main With {.ds_users = login.ds}
        mf.DoLoad()
        mf.Show()
        Try
            Dim tc = mf.tc, shown = CType(tc, TabControl).TabPages
            For i = 0 To tc.TabCount - 1 ' one column, each header as long as its caption needs
                Assert.Equal(tc.GetTabRect(0).X, tc.GetTabRect(i).X)
                Assert.True(tc.GetTabRect(i).Height >= TextRenderer.MeasureText(shown(i).Text, tc.Font).Width)
                If i > 0 Then Assert.Equal(tc.GetTabRect(i - 1).Bottom, tc.GetTabRect(i).Top)
            Next
            ' The user clicks the header above the page shown (Rapport).
            Dim k = tc.SelectedIndex - 1, head = tc.GetTabRect(k)
            EditorTests.Steps(Sub() EditorTests.ClickAt(tc, New Point(head.X + head.Width \ 2, head.Y + head.Height \ 2)))
            Assert.Same(shown(k), tc.SelectedTab)
        Finally
            mf.Close() : login.Close()
            IO.File.Delete(db)
        End Try
    End Sub
End Class
