' Form that assigns one dt_id to a set of e_id values over a date range. The caller must set Ids
' before pressing OK. On OK, the existing pls rows for those ids inside the range are deleted by
' SQL, and then one new pls row per id per day is built and saved through ta_pls.
Imports PrireNo.ds_pln
Imports System.Drawing.Drawing2D

Public Class frm_dt_add_fast

    Private _Ids As List(Of String)
    Private _e_ids As String

    Private _sql_del As String

    Public WriteOnly Property Ids() As List(Of String)
        Set(ByVal value As List(Of String))
            _Ids = value
        End Set
    End Property

    Public WriteOnly Property e_ids() As String
        Set(ByVal value As String)
            _e_ids = value
        End Set
    End Property

    Private Sub frm_dt_add_fast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DtsTableAdapter.Fill(DbDataSet.dts)
        ta_pls.Fill(DbDataSet.pls)
        ' Template for the delete: {0} takes the comma-joined ids, and {1} and {2} take dates
        ' formatted as year,month,day for the Dateserial arguments.
        _sql_del = "DELETE * FROM pls WHERE e_id IN({0}) AND pl_date BETWEEN Dateserial({1}) AND Dateserial({2});"
        DtsTableAdapter.Fill(DbDataSet.dts)
    End Sub

    Private Sub GridLookUpEdit1View_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridLookUpEdit1View.RowCellStyle
        If e.Column.FieldName = "dt_color" Then
            ' dt_color holds an ARGB integer, so the cell is painted in that color.
            e.Appearance.BackColor = Color.FromArgb(e.CellValue)
        End If
    End Sub

    Private Sub gv_d_CustomColumnDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs)

        Select Case e.Column.FieldName
            Case "ph_start", "ph_end", "ph_break"
                ' The value is minutes after midnight, so 90 displays as 01:30.
                e.DisplayText = Date.Today.AddMinutes(e.Value).ToString("HH:mm")
        End Select
    End Sub

    Private Sub GridLookUpEdit1View_CustomColumnDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridLookUpEdit1View.CustomColumnDisplayText
        If e.Column.FieldName = "dt_color" Then
            ' Blanks the numeric color so only the painted background shows.
            e.DisplayText = ""
        End If
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        vp.Validate()
        If vp.GetInvalidControls.Count = 0 Then
            Dim id_list As New List(Of String)
            For Each id As String In _Ids
                Dim id_num As Integer
                ' Only entries that parse as integers go into the delete list, rewritten in
                ' invariant culture form.
                If Integer.TryParse(id, id_num) Then id_list.Add(id_num.ToString(Globalization.CultureInfo.InvariantCulture))
            Next
            Dim sql_del As String = String.Format(_sql_del, String.Join(",", id_list.ToArray()), ed_dstart.DateTime.ToString("yyyy,MM,dd"), ed_dend.DateTime.ToString("yyyy,MM,dd"))
            xExecuteSql(sql_del)

            Dim tbl As New plsDataTable

            ' The loop bound is inclusive, so a start on the 1st and an end on the 3rd gives
            ' n_jour 2 and three days.
            Dim n_jour As Integer = ed_dend.DateTime.Subtract(ed_dstart.DateTime).TotalDays
            For i_day As Integer = 0 To n_jour
                Dim d As Date = ed_dstart.DateTime.AddDays(i_day)
                For Each id As String In _Ids
                    Dim r As plsRow = tbl.NewplsRow
                    r.dt_id = ed_dt_id.EditValue
                    r.e_id = id
                    r.pl_date = d
                    tbl.AddplsRow(r)
                Next
            Next
            ' All rows in tbl are newly added, so Update inserts them.
            ta_pls.Update(tbl)

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If


    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
