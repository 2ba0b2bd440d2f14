Imports PrireNo
Imports DevExpress.XtraEditors

Public Class uc_dtype

    ''' <summary>
    ''' The colour column is prepared first, then the itineraries of the day type that is current at
    ''' load are listed and drawn.
    ''' </summary>
    Private Sub uc_dtype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        coldt_color.xColorColumn()
        AfficheDtypeItinerary()
    End Sub

    Public Sub DoAdd()
        Dim frm_edit As New frm_edit_dtype
        Dim rt As ds_dtype2.dayTypeRow
        frm_edit.isAdd = True
        ' Nothing is written unless the editor returns OK.
        If frm_edit.ShowDialog = Windows.Forms.DialogResult.OK Then
            rt = Me.Ds_dtype.dayType.NewdayTypeRow
            frm_edit.Form2Row(rt)
            Me.Ds_dtype.dayType.AdddayTypeRow(rt)
            Me.ta_dtype.Update(rt)
            ' The inserted row gets its database id back through getLast. AcceptChanges then
            ' clears that assignment, so a later Update does not send it as a pending change.
            rt.dt_id = Me.ta_dtype.getLast
            Me.Ds_dtype.dayType.AcceptChanges()
        End If
    End Sub

    Public Sub DoModif()
        If Me.bs_dtype.Current IsNot Nothing Then
            Dim frm_edit As New frm_edit_dtype
            ' Position indexes the dayType table directly, so it points at the right row only
            ' while the binding source shows the table unsorted and unfiltered.
            Dim rt As ds_dtype2.dayTypeRow = Me.Ds_dtype.dayType.Item(Me.bs_dtype.Position)
            With rt
                frm_edit.ed_dtype_lib.EditValue = .dt_libelle
                ' The description is read through Item and ToString, so a null dt_desc becomes an
                ' empty string instead of making the typed property throw.
                frm_edit.ed_dtype_desc.EditValue = .Item("dt_desc").ToString
                frm_edit.ed_dt_color.EditValue = .dt_color
            End With
            If frm_edit.ShowDialog = Windows.Forms.DialogResult.OK Then
                frm_edit.Form2Row(rt)
                Me.ta_dtype.Update(rt)
                Me.Ds_dtype.dayType.AcceptChanges()
            End If
        End If
    End Sub

    Public Sub DoDel()
        If Me.bs_dtype.Current IsNot Nothing Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                ' The itineraries of the day type are unlinked before the day type itself is deleted.
                Dim dt_id As Integer = Me.Ds_dtype.dayType.Item(Me.bs_dtype.Position).dt_id
                Me.ta_dt2itinerary.DoDelDid(dt_id)
                Me.ta_dtype.DoDel(dt_id)
                ' Both deletes already ran against the database. RemoveCurrent and AcceptChanges
                ' only drop the row locally, so no later Update deletes it again.
                Me.bs_dtype.RemoveCurrent()
                Me.bs_dtype.EndEdit()
                Me.Ds_dtype.dayType.AcceptChanges()
                AfficheDtypeItinerary()
            End If
        End If
    End Sub

    ''' <summary>Lists and draws the itineraries of the selected day type.</summary>
    Public Sub AfficheDtypeItinerary()
        ' The list is cleared first, so it stays empty when no day type is current, for example
        ' after the last one is deleted.
        Me.Ds_dtype.dt2itinerary1.Clear()
        If Me.bs_dtype.Current IsNot Nothing Then
            Dim dt_id As Integer = Me.Ds_dtype.dayType.Item(Me.bs_dtype.Position).dt_id
            Me.ta_dt2itinerary1.FillByDid(Me.Ds_dtype.dt2itinerary1, dt_id)
            Me.Uc_draw_Dtype1.AfficheDtypeItinerary(dt_id)
        End If
    End Sub

    ''' <summary>
    ''' Each change of the selected day type reloads and redraws its itineraries.
    ''' </summary>
    Private Sub bs_dtype_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_dtype.PositionChanged
        AfficheDtypeItinerary()
    End Sub

    Private Sub gv_dt2it_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_dt2it.CustomColumnDisplayText
        ' i_start is held in minutes after midnight; 510 shows as 08:30.
        If e.Column.FieldName = "i_start" Then e.DisplayText = Date.Today.AddMinutes(e.Value).ToString("HH:mm")
    End Sub

    Private Sub btn_add_it_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_it.Click
        If Me.bs_dtype.Current IsNot Nothing Then
            Dim frm_affect As New frm_affect_it
            frm_affect.dt_id = Me.Ds_dtype.dayType.Item(Me.bs_dtype.Position).dt_id
            ' The dialog is told whether this will be the day type's first itinerary, judged by
            ' the loaded list being empty.
            frm_affect.isFirstItinerary = Me.Ds_dtype.dt2itinerary1.Count = 0
            ' Any start time is allowed; two itineraries of a day type may not start at the same time.
            frm_affect.MinPStart(0, -1)
            If frm_affect.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The itinerary is saved under the chosen day type, then the list is reloaded from
                ' the database.
                frm_affect.saveData(frm_affect.dt_id)
                AfficheDtypeItinerary()
            End If
        End If
    End Sub

    Private Sub btn_del_it_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del_it.Click
        If Me.bs_dt2itinerary1.Current IsNot Nothing Then
            If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                With Me.Ds_dtype.dt2itinerary1.Item(Me.bs_dt2itinerary1.Position)
                    ' The day type id and start time together identify the itinerary to delete.
                    Me.ta_dt2itinerary.DeleteIstart(.dt_id, .i_start)
                End With
                AfficheDtypeItinerary()
            End If
        End If
    End Sub
End Class
