Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Xunit

Public Class EditorTests
    <Fact>
    Public Sub Path_rule_refuses_a_passage_time_not_longer_than_the_path()
        Using frm As New Form()
            ' The path takes 90 minutes: the passage time must exceed it.
            Dim ed As New TimeEdit() With {.Tag = "90"}
            frm.Controls.Add(ed)
            frm.Show()
            Dim vp As New DXValidationProvider()
            vp.SetValidationRule(ed, New TaltaTix.PathValidationRule())

            ed.EditValue = Nothing
            Assert.False(vp.Validate())
            Assert.Contains(ed, vp.GetInvalidControls())

            ed.Time = New DateTime(2000, 1, 1, 1, 30, 0)
            Assert.False(vp.Validate(ed))

            ed.Time = New DateTime(2000, 1, 1, 1, 31, 0)
            Assert.True(vp.Validate())
            Assert.Empty(vp.GetInvalidControls())
        End Using
    End Sub

    <Fact>
    Public Sub Tag_type_lookup_shows_the_name_and_keeps_the_key()
        Using frm As New Form()
            Dim ed As New LookUpEdit()
            frm.Controls.Add(ed)
            frm.Show()
            ' As frm_tag_identfy fills its type choice.
            XLookUpEdit.xSimple(Of Integer)(ed, "1;Point de contôle#2;Tag Gardien", "#"c, ";"c, False)

            ed.EditValue = 2
            Assert.Equal("Tag Gardien", ed.Text)

            ' The user picks the first line of the list.
            ed.Controls.OfType(Of ComboBox)().Single().SelectedIndex = 0
            Assert.Equal(1, ed.EditValue)
            Assert.Equal("Point de contôle", ed.Text)
        End Using
    End Sub
End Class
