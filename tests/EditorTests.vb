Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Xunit

Public Class EditorTests
    ''' <summary>Types text into an editor's text box, as the keyboard does.</summary>
    Friend Shared Sub Type(ed As Control, text As String)
        ed.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control)).OfType(Of TextBox).Single().Text = text
    End Sub

    ''' <summary>The text an editor shows.</summary>
    Friend Shared Function Shown(ed As Control) As String
        Return ed.Controls.Cast(Of Control).Single(Function(c) c.Dock = DockStyle.Fill).Text
    End Function

    <Fact>
    Public Sub A_checkpoints_pass_time_and_tolerance_are_typed()
        Using f As New TaltaTix.frm_aff With {.p_id = 1, .t_id = 2}
            f.Show()
            ' Both start empty, and the dialog refuses a blank one.
            Type(f.ed_dtime, "01:15") : Type(f.ed_tol, "00:10")
            f.btn_valid.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Dim row = New PrireNo.ds_paths().dd1.Newdd1Row()
            f.Form2Rows(row)
            Assert.Equal({75, 10}, {row.pt_dtime, row.pt_tol})
        End Using
    End Sub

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
