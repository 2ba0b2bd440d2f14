Imports PrireNo
Imports TaltaTix
Imports Xunit

' The checkpoint panels and dialogs hold the reader component (cpn_comm): these tests come into the
' build with them.
Partial Public Class TagsPathsTests
    Shared Function TagForm(name As String, num As String) As Action(Of Form)
        Return Fill("ed_tag_lib", name, "ed_tag_num", num, "ed_tag_desc", "Bâtiment A", "btn_valid")
    End Function

    <Fact>
    Public Sub Checkpoints_are_added_renamed_and_deleted_unless_a_path_holds_them()
        Dim uc = Show(New uc_tags)
        For Each t In {({"Porte", "1193046"}), ({"Quai", "42"}), ({"Parking", "7"})}
            Answering(AddressOf uc.DoAdd, TagForm(t(0), t(1)))
        Next
        uc.bs_tags.Position = 0
        Answering(AddressOf uc.DoModif, Fill("ed_tag_lib", "Porte nord", "btn_valid"))
        ' A path holds the dock: it stays. The car park goes.
        PathWith("Ronde", {uc.Ds_tags.tags(1).t_id}, {0})
        uc.bs_tags.Position = 1
        Answering(AddressOf uc.DoDel, OK)
        uc.bs_tags.Position = 2
        Answering(AddressOf uc.DoDel, OK)

        uc = Show(New uc_tags)
        Assert.Equal({"Porte nord 1193046 Bâtiment A", "Quai 42 Bâtiment A"}, Texts(uc.GridView1, "t_lib", "t_num", "t_desc"))
    End Sub

    <Fact>
    Public Sub A_checkpoint_number_in_use_by_a_checkpoint_or_a_badge_is_refused()
        Dim ds As New ds_emps
        Call New CRDal.ds_empsTableAdapters.empsTableAdapter().Update(ds.emps.AddempsRow(0, 1, "Martin", "Paul", 1, "555", {0}))
        Tags("Porte")
        Using f As New frm_tags
            f.Show()
            Answering(AddressOf f.DoAdd,
                      Sub(e)
                          For Each used In {"11", "555"}
                              TagForm("Quai", used)(e)
                              Assert.Equal(DialogResult.None, e.DialogResult)
                          Next
                          TagForm("Quai", "42")(e)
                      End Sub)
            Assert.Equal({"Porte 11", "Quai 42"}, Texts(f.GridView1, "t_lib", "t_num"))
        End Using
    End Sub
End Class
