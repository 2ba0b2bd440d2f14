' Configures event tags: a panel of numbered keypad buttons, plus rows of the t_evts table loaded
' through ta_t_evts and navigated through bs_t_evts. On load, the buttons are built from a saved
' count. The keypad rows are seeded in the database once, guarded by a settings flag, and then the
' unique tags are filled. Clicking a keypad button moves the binding position. The add, modify and
' delete handlers each write a single row straight to the database. The keypad count can only
' change when no "c" combination in evts uses a number above the new count.
Imports PrireNo
Imports CRDal.ds_evntsTableAdapters
Imports DevExpress.XtraEditors


Public Class frm_evts_config
    Private _selectTags As New List(Of String)

    Private Sub frm_add_evts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The buttons must exist before CreateData runs, because CreateData takes each row's label
        ' from the button names in tlp_tags.
        Dim nbre_tags_in_clav As Integer = My.Settings.nbre_tags_evts
        InilialiseButtonEvents(nbre_tags_in_clav)
        If My.Settings.is_created = False Then
            CreateData()
            My.Settings.is_created = True
            My.Settings.Save()
        End If
        ta_t_evts.FillUnique(Ds_evnts.t_evts)


    End Sub
    Public Sub InilialiseButtonEvents(ByVal nbre As Integer)
        tlp_tags.Controls.Clear()
        tlp_tags.AutoSize = True

        ' Picks the column count. For example, 4 gives 2 columns (4 mod 2 is 0), 7 gives 2 (7 mod
        ' 3 is 1), and 5 or 9 give 3.
        If nbre Mod 2 = 0 Or nbre Mod 3 = 1 Then
            tlp_tags.ColumnCount = 2
        Else
            tlp_tags.ColumnCount = 3
        End If


        ' Clearing the panel also drops the old buttons, so every call rebuilds the whole keypad.
        _selectTags.Clear()
        Dim cntrl As DevExpress.XtraEditors.SimpleButton
        For i = 1 To nbre
            cntrl = New DevExpress.XtraEditors.SimpleButton
            ' Labels run 1 to 9 and then 0. Past ten buttons they repeat, so button 11 is named
            ' "1" again.
            cntrl.Name = "" & i Mod 10
            cntrl.Text = "" & i Mod 10
            cntrl.Tag = "" & i Mod 10
            AddHandler cntrl.Click, AddressOf SubTest
            tlp_tags.Controls.Add(cntrl)
        Next

    End Sub
    ''' <summary>
    ''' Replaces every keypad row with one row per current button: label from the button name, type
    ''' "c", number 0.
    ''' </summary>
    Public Sub CreateData()
        Ds_evnts.t_evts.Clear()
        ta_t_evts.DoDeleteClavier()
        Dim newRow As ds_evnts.t_evtsRow
        For i = 1 To tlp_tags.Controls.Count
            newRow = Ds_evnts.t_evts.Newt_evtsRow
            newRow.t_evts_lib = tlp_tags.Controls.Item(i - 1).Name
            newRow.t_type = "c"
            newRow.t_evts_num = 0
            Ds_evnts.t_evts.Addt_evtsRow(newRow)
        Next
        ' Update inserts the new rows, and AcceptChanges then marks them unchanged so they are not
        ' sent again.
        ta_t_evts.Update(Ds_evnts.t_evts)
        Ds_evnts.t_evts.AcceptChanges()

    End Sub
    Sub SubTest(ByVal sender As Object, ByVal e As EventArgs)


        ' Maps the button text to a binding position: "1" to "9" become 0 to 8 and "0" becomes 9.
        ' For example, "3" selects position 2.
        If CInt(CType(sender, SimpleButton).Text) = 0 Then
            bs_t_evts.Position = 9
        Else
            bs_t_evts.Position = CInt(CType(sender, SimpleButton).Text) - 1
        End If

    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub XtraTabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tc.Click

    End Sub

    Private Sub btn_add_tag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_tag.Click
        Dim myFrm As New frm_edit_tevts()
        myFrm.is_unique = True
        If myFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim row As ds_evnts.t_evtsRow = Ds_evnts.t_evts.Newt_evtsRow
            myFrm.Form2Row(row)
            Ds_evnts.t_evts.Addt_evtsRow(row)
            ta_t_evts.Update(row)
            ' After the insert, the id is read back with GetLast and stored in the row.
            ' AcceptChanges keeps that id change from being left pending.
            row.t_evts_id = ta_t_evts.GetLast
            Ds_evnts.t_evts.AcceptChanges()
        End If
    End Sub

    Private Sub btn_modif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_modif.Click
        If Ds_evnts.t_evts.Count > 0 Then
            Dim myFrm As New frm_edit_tevts()
            myFrm.is_unique = True
            ' The row at the current binding position is edited in place and written back only if
            ' the dialog returns OK.
            Dim row As ds_evnts.t_evtsRow = Ds_evnts.t_evts.Item(bs_t_evts.Position)
            With row
                myFrm.ed_tag_lib.EditValue = .t_evts_lib
                myFrm.ed_tag_num.EditValue = .t_evts_num

            End With
            If myFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                myFrm.Form2Row(row)
                ta_t_evts.Update(row)
                Ds_evnts.t_evts.AcceptChanges()
            End If
        End If
    End Sub

    Private Sub btn_del_tags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del_tags.Click
        If Ds_evnts.t_evts.Count > 0 Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                ' The database row is deleted by id first. AcceptChanges then clears the row's
                ' deleted state so a later Update does not repeat the delete.
                ta_t_evts.DoDel(Ds_evnts.t_evts.Item(bs_t_evts.Position).t_evts_id)
                bs_t_evts.RemoveCurrent()
                bs_t_evts.EndEdit()
                Ds_evnts.t_evts.AcceptChanges()

            End If
        End If
    End Sub

    Private Sub btn_config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_config.Click
        ' Reloads evts so the combination check sees the current database data.
        Me.ta_evnts.Fill(Me.Ds_evnts.evts)
        Dim myFrm As New frm_clavier()

        If myFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim nb_tags As Object = myFrm.ed_nb_tags.EditValue
            Dim req = From q As ds_evnts.evtsRow In Ds_evnts.evts Where q.ev_type = "c"
            ' Any "c" combination whose first or second number exceeds the requested count blocks
            ' the change. The loop finds the highest such number for the message.
            Dim req1 = From q As ds_evnts.evtsRow In req Where q.ev_comb.Split(",")(0) > nb_tags Or q.ev_comb.Split(",")(1) > nb_tags
            If req1.Count > 0 Then
                Dim maxi = 0
                For i = 0 To req1.Count - 1
                    Dim row As ds_evnts.evtsRow = req1.ElementAt(i)
                    ' Both numbers of each blocking combination are compared, so maxi ends up as
                    ' the largest one. For example, "3,12" and "11,2" give 12.
                    Dim d = CInt(row.ev_comb.Split(",")(0))
                    Dim d1 = CInt(row.ev_comb.Split(",")(1))
                    If d > maxi Then
                        maxi = d
                    End If
                    If d1 > maxi Then
                        maxi = d1
                    End If
                Next
                If XtraMessageBox.Show("Impossible de créer un clavier de nombre inferieur a " & maxi, "Erreur ", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                End If
            Else

            ' The order matters: rebuild the buttons, store the count, recreate the keypad rows
            ' from the new buttons, then refill t_evts with keypad rows.
            InilialiseButtonEvents(CInt(myFrm.ed_nb_tags.EditValue))
            My.Settings.nbre_tags_evts = myFrm.ed_nb_tags.EditValue
            CreateData()
            Ds_evnts.t_evts.Clear()
            ta_t_evts.FillClavier(Ds_evnts.t_evts)
            My.Settings.Save()
                End If
        End If
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged

        ' The single t_evts table holds whichever set of rows the last fill brought, keypad or
        ' unique, depending on the selected tab.
        Select Case tc.SelectedTabPage.Name

            Case "tp_claviers"
                ta_t_evts.FillClavier(Ds_evnts.t_evts)

            Case "tp_tags_uni"
                ta_t_evts.FillUnique(Ds_evnts.t_evts)
        End Select
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Works like modify, but the label is read-only and is_unique is False.
        If Ds_evnts.t_evts.Count > 0 Then
            Dim myFrm As New frm_edit_tevts()
            myFrm.ed_tag_lib.Properties.ReadOnly = True
            myFrm.is_unique = False
            Dim row As ds_evnts.t_evtsRow = Ds_evnts.t_evts.Item(bs_t_evts.Position)
            With row
                myFrm.ed_tag_lib.EditValue = .t_evts_lib
                myFrm.ed_tag_num.EditValue = .t_evts_num

            End With
            If myFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                myFrm.Form2Row(row)
                ta_t_evts.Update(row)
                Ds_evnts.t_evts.AcceptChanges()
            End If
        End If
    End Sub
End Class
