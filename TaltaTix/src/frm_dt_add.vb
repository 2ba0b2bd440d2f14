' Shows a dialog that lists the rows of `dt_days` as checkable days and shows a grid whose colour
' column is painted rather than printed. The caller fills `dt_days` before the form loads, because
' `Load` builds the list from it. After the dialog closes, the caller reads `checked_days` for the
' ticked days and `dt_id` for the grid row that last had focus. A day can be ticked only while its
' `dt_id` is 0; the filter checkbox and the context menu rebuild or change the ticks.
Imports PrireNo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Public Class frm_dt_add

    Public Property dt_days As ds_pln.dt_daysDataTable
        Get
            Return ds.dt_days
        End Get
        Set(ByVal value As ds_pln.dt_daysDataTable)
            ' Merges the incoming rows into the form's own dataset instead of replacing the table,
            ' so rows already present stay.
            ds.dt_days.Merge(value)
        End Set
    End Property

    Public ReadOnly Property checked_days As CheckedListBoxItemCollection
        Get
            Return ed_days_list.Items
        End Get
    End Property

    Private _dt_id As Integer = 0
    Public ReadOnly Property dt_id As Integer
        Get
            Return _dt_id
        End Get
    End Property

    Private Sub frm_dt_add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Remplissage table dts
        Me.ta.Fill(ds.dts)

        For Each row As PrireNo.ds_pln.dt_daysRow In ds.dt_days
            ' The last argument enables an item only when its `dt_id` is 0, so days with another
            ' `dt_id` are shown but cannot be ticked.
            ed_days_list.Items.Add(row.d_num, row.d_name, CheckState.Unchecked, row.dt_id = 0)
        Next

        ' filtrer par défaut sur les jours disponibles
        ed_enabled_only.Checked = True
    End Sub

    Private Sub gv_days_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_days.CustomColumnDisplayText
        If e.Column.FieldName = "dt_color" Then
            ' Blanks the text so the colour cell shows only the background set in `RowCellStyle`.
            e.DisplayText = ""
        End If
    End Sub

    Private Sub gv_days_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gv_days.RowCellStyle
        If e.Column.FieldName = "dt_color" Then
            ' The stored integer is read as a packed ARGB value, so colours with full alpha are
            ' negative numbers.
            e.Appearance.BackColor = Color.FromArgb(CInt(gv_days.GetRowCellValue(e.RowHandle, "dt_color")))
        End If
    End Sub

    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ed_enabled_only_CheckedChanged(sender As Object, e As System.EventArgs) Handles ed_enabled_only.CheckedChanged
        ' Rebuilding the list drops every tick the user has already made.
        ed_days_list.Items.Clear()
        If ed_enabled_only.Checked Then
            For Each row As PrireNo.ds_pln.dt_daysRow In ds.dt_days
                If row.dt_id = 0 Then
                    ed_days_list.Items.Add(row.d_num, row.d_name, CheckState.Unchecked, True)
                End If
            Next
        Else
            For Each row As PrireNo.ds_pln.dt_daysRow In ds.dt_days
                ed_days_list.Items.Add(row.d_num, row.d_name, CheckState.Unchecked, row.dt_id = 0)
            Next
        End If
    End Sub

    Private Sub gv_days_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gv_days.FocusedRowChanged
        ' Kept in a field so the value is still readable after the dialog closes.
        _dt_id = gv_days.GetFocusedRowCellValue("dt_id")
    End Sub

    Private Sub cms_days_list_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cms_days_list.ItemClicked
        Select Case e.ClickedItem.Tag
            Case "all"
                ' Only enabled items are ticked; disabled days keep their state.
                For Each it As CheckedListBoxItem In ed_days_list.Items
                    If it.Enabled Then it.CheckState = CheckState.Checked
                Next
            Case "none"
                ' Unlike "all" and "inv", this also clears disabled items.
                For Each it As CheckedListBoxItem In ed_days_list.Items
                    it.CheckState = CheckState.Unchecked
                Next
            Case "inv"
                For Each it As CheckedListBoxItem In ed_days_list.Items
                    ' Any state other than Unchecked, including Indeterminate, becomes Unchecked.
                    If it.Enabled Then it.CheckState = IIf(it.CheckState = CheckState.Unchecked, CheckState.Checked, CheckState.Unchecked)
                Next
        End Select
    End Sub

End Class
