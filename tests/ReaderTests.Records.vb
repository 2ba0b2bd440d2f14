Imports System.IO
Imports Xunit

' The records panel after a download, as the main window fills it (frm_main.Commands.vb, bbtn_dow_chks).
Partial Public Class ReaderTests
    <Fact>
    Public Sub Download_shows_the_records_in_the_panel_typed_and_types_them_in_the_database()
        Dim tags As New PrireNo.ds_tags
        ' A known tag numbered "258" is stored first, so one of the two downloaded records matches
        ' it and the other stays unknown.
        Call New CRDal.ds_tagsTableAdapters.tagsTableAdapter().Update(tags.tags.AddtagsRow("Porte", "258", ""))
        ' The download writes the records to the database and to temp/rlx.xml under the output
        ' folder.
        MacOper("-downchks")
        Dim ds_rlx As New DataSet
        ds_rlx.ReadXml(Path.Combine(_bin, "temp", "rlx.xml"), XmlReadMode.Auto)
        Dim rlxtb As New PrireNo.ds_recs.rlxDataTable
        ' Merging the untyped table read from XML into the typed one gives the columns the panel
        ' expects.
        rlxtb.Merge(ds_rlx.Tables(0))

        Dim panel As New TaltaTix.uc_recs_info
        ' Called in the order the main window uses: Init, then typing the records, storing them
        ' and filling the grid.
        panel.Init()
        panel.SetTagType(rlxtb)
        panel.UpdateRlx(rlxtb)
        panel.FillRecs(rlxtb)
        Dim gv = CType(CType(panel.Controls(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Assert.Equal(2, gv.RowCount)
        ' The unknown record shows its number with an empty label; the known one shows "Porte".
        Assert.Equal({"10597059 ", "258 Porte"}, {0, 1}.Select(Function(h) gv.GetRowCellValue(h, "t_num") & " " & gv.GetRowCellValue(h, "t_lib").ToString()))
        ' In the database the first record is marked unknown and the second tag, with its label.
        Assert.Equal({"10597059 unknown ", "258 tag Porte"}, Rlx().Select(Function(r) r.t_num & " " & r.r_type & " " & r("t_lib").ToString()))
    End Sub
End Class

' An unknown tag in the records identified as a checkpoint (frm_tag_identify, "Définir tag").
Partial Public Class ReaderTests
    Private Shared Function Find(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        ' Searches all descendants and takes the first match; with no match the index throws.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub An_unknown_tag_is_defined_as_a_checkpoint_and_its_records_follow()
        MacOper("-downchks")
        Dim frm As New TaltaTix.frm_tag_identify
        ' Lists 258 as an unknown tag in the form.
        frm.AddTagUnk(258)
        frm.Show()
        Dim t As New Timer With {.Interval = 200}
        ' The tick does the user's part in the edit form the button opens, the newest open form:
        ' it names the tag and validates. It stops first so it acts once.
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim edit As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               Find(Of DevExpress.XtraEditors.BaseEdit)(edit, "ed_tag_lib").EditValue = "Porte"
                               Find(Of DevExpress.XtraEditors.SimpleButton)(edit, "btn_valid").PerformClick()
                           End Sub
        t.Start()
        Find(Of DevExpress.XtraEditors.SimpleButton)(frm, "SimpleButton1").PerformClick() ' Définir tag
        frm.Close()
        Dim tags As New PrireNo.ds_tags
        Call New CRDal.ds_tagsTableAdapters.tagsTableAdapter().Fill(tags.tags)
        Assert.Equal("Porte 258", tags.tags.Single().t_lib & " " & tags.tags.Single().t_num)
        ' The first record, with no tag of its number, stays untyped; the second now carries type
        ' tag and the label Porte.
        Assert.Equal({" ", "tag Porte"}, Rlx().Select(Function(r) r("r_type").ToString() & " " & r("t_lib").ToString()))
    End Sub
End Class

' The checkpoint editor's reader button reads the newest record's tag in-process (ReaderWarper).
Partial Public Class ReaderTests
    <Fact>
    Public Sub The_tag_editors_reader_button_takes_the_newest_records_tag()
        Dim driver As String = Path.Combine(Path.GetDirectoryName(GetType(Global.MacOper.cpn_comm).Assembly.Location), "libDLLK500.so")
        ' The reader library is copied beside the assembly the MacOper types load from, when it is
        ' not already there.
        If Not File.Exists(driver) Then File.Copy(Path.Combine(_bin, "libDLLK500.so"), driver)
        Dim frm As New TaltaTix.frm_tags_edit
        frm.Show()
        Dim ed = Find(Of DevExpress.XtraEditors.ButtonEdit)(frm, "ed_tag_num")
        ed.PerformClick(ed.Properties.Buttons(0))
        ' 258 is the number of the newest record in the state file, the one at 14:20.
        Assert.Equal("258", ed.EditValue)
        frm.Close()
    End Sub
End Class

' A checkpoint read after a guard's badge is that guard's reading (uc_mac types them so).
Partial Public Class ReaderTests
    <Fact>
    Public Sub A_checkpoint_read_after_a_badge_is_the_guards()
        ' Employee 7's badge is the first record's number and tag 1 has the second's, so the
        ' download holds a badge followed by a checkpoint.
        TaltaTix.Ext.xExecuteSql("INSERT INTO emps (e_id, d_id, e_mat, e_lname, e_fname, e_activ, e_tag) VALUES (7, 0, 101, 'Martin', 'Paul', 1, '10597059')")
        TaltaTix.Ext.xExecuteSql("INSERT INTO tags (t_id, t_lib, t_num) VALUES (1, 'Porte', '258')")
        MacOper("-downchks")
        Dim rlxtb = Rlx()
        Dim panel As New TaltaTix.uc_recs_info
        panel.SetTagType(rlxtb)
        panel.UpdateRlx(rlxtb)
        ' The badge record is typed emp and the checkpoint after it tag, both with employee 7's
        ' id.
        Assert.Equal({"emp 7", "tag 7"}, Rlx().Select(Function(r) r.r_type & " " & r.e_id))
    End Sub
End Class
