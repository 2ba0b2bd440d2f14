' User control that lists events from the evts table of Ds_evnts through ta_evnts and bs_evnts.
' Adding and editing go through a frm_add_evt dialog, and deleting goes through a confirmation
' box. Each change is written with the table adapter and then AcceptChanges, so the local table
' stays in step with the database. The row to edit or delete is found by indexing evts with
' bs_evnts.Position.
Imports DevExpress.XtraEditors
Imports CRDal
Imports PrireNo

Public Class uc_events
    Private _liste_btns As New List(Of SimpleButton)
    Private Sub frm_evnts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ta_evnts.Fill(Ds_evnts.evts)
    End Sub

    Sub SubTest(ByVal sender As Object, ByVal e As EventArgs)
        ' The cast means this handler must be wired to SimpleButton events. The clicked button
        ' turns red and its Tag is shown.
        Dim btn As SimpleButton = CType(sender, SimpleButton)
        btn.Appearance.ForeColor = Color.Red
        MessageBox.Show("You have clicked button " + btn.Tag.ToString())

    End Sub

    ''' <summary>
    ''' Ajout d'un evt.
    ''' </summary>
    Public Sub add_evts()
        Dim fevt As New frm_add_evt
        If fevt.ShowDialog = DialogResult.OK Then
            Dim ROW As PrireNo.ds_evnts.evtsRow = Ds_evnts.evts.NewRow
            fevt.Form2Row(row)
            Ds_evnts.evts.AddevtsRow(row)
            ' Update inserts the row first, so that GetLast can then read the key the database
            ' assigned to it.
            ta_evnts.Update(row)
            row.ev_id = ta_evnts.GetLast
            ' AcceptChanges comes after ev_id is set, so that setting the key is not left pending
            ' as a change for a later Update.
            Ds_evnts.evts.AcceptChanges()
        End If
        fevt.Dispose()
    End Sub
    ''' <summary>
    ''' Config des evt.
    ''' </summary>
    Public Sub config_evts()
        Dim evtsconfig As New frm_evts_config
        If evtsconfig.ShowDialog = DialogResult.OK Then
        End If
        evtsconfig.Dispose()
    End Sub

    Public Sub DoDel()
        ' The count check keeps the code from indexing an empty table.
        If Ds_evnts.evts.Count > 0 Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                ' The row is deleted in the database by id first. It is then removed through the
                ' binding source, and AcceptChanges commits that removal locally so it is not sent
                ' again.
                ta_evnts.DoDel(Ds_evnts.evts(bs_evnts.Position).ev_id)
                bs_evnts.RemoveCurrent()
                bs_evnts.EndEdit()
                Ds_evnts.evts.AcceptChanges()
            End If
        End If
    End Sub

    Public Sub DoModif()
        If Ds_evnts.evts.Count > 0 Then
            Dim _fe As New frm_add_evt

            If Not bs_evnts.Current Is Nothing Then
                Dim r As PrireNo.ds_evnts.evtsRow = Ds_evnts.evts(bs_evnts.Position)
                With r
                    _fe.ed_evt_lib.EditValue = .ev_name
                    _fe.ed_evt_desc.EditValue = .ev_desc

                    'REM Recup des tags
                    If Ds_evnts.evts(bs_evnts.Position).ev_comb.Contains(",") Then
                        Dim comb As String = Ds_evnts.evts(bs_evnts.Position).ev_comb
                        Dim comb_num As String = Ds_evnts.evts(bs_evnts.Position).ev_comb_num
                        _fe.FromClavier = True
                        Dim alltags() = comb.Split(",")
                        _fe.selectTags.Add(alltags(0))
                        _fe.selectTags.Add(alltags(1))
                        alltags = Nothing

                        ' ev_comb_num is split the same way. It must hold at least two parts, or
                        ' alltags_num(1) throws.
                        Dim alltags_num() = comb_num.Split(",")
                        _fe.selectTags_num.Add(alltags_num(0))
                        _fe.selectTags_num.Add(alltags_num(1))
                        alltags_num = Nothing
                        _fe.ed_comb.EditValue = String.Join(",", _fe.selectTags.ToArray)
                    Else
                        _fe.FromClavier = False
                    End If
                End With

                If _fe.ShowDialog() = DialogResult.OK Then
                    ' Form2Row writes the dialog back into the same current row, which is then
                    ' saved and accepted.
                    _fe.Form2Row(Ds_evnts.evts(bs_evnts.Position))
                    ta_evnts.Update(Ds_evnts.evts(bs_evnts.Position))
                    Ds_evnts.evts.AcceptChanges()
                End If
            End If
            ' The dialog is disposed whether or not there was a current row.
            _fe.Dispose()

        End If
    End Sub
End Class
