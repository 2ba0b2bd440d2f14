Imports System.IO
Imports Xunit

' The records panel after a download, as the main window fills it (frm_main.5.vb, bbtn_dow_chks).
Partial Public Class ReaderTests
    <Fact>
    Public Sub Download_shows_the_records_in_the_panel_typed_and_types_them_in_the_database()
        Dim tags As New PrireNo.ds_tags
        Call New CRDal.ds_tagsTableAdapters.tagsTableAdapter().Update(tags.tags.AddtagsRow("Porte", "258", ""))
        MacOper("-downchks")
        Dim ds_rlx As New DataSet
        ds_rlx.ReadXml(Path.Combine(_bin, "temp", "rlx.xml"), XmlReadMode.Auto)
        Dim rlxtb As New PrireNo.ds_recs.rlxDataTable
        rlxtb.Merge(ds_rlx.Tables(0))

        Dim panel As New TaltaTix.uc_recs_info
        panel.Init()
        panel.SetTagType(rlxtb)
        panel.UpdateRlx(rlxtb)
        panel.FillRecs(rlxtb)
        Assert.Equal(2, CType(CType(panel.Controls(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount)
        Assert.Equal({"10597059 unknown ", "258 tag Porte"}, Rlx().Select(Function(r) r.t_num & " " & r.r_type & " " & r("t_lib").ToString()))
    End Sub
End Class
