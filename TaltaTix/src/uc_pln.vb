Imports System.Data.OleDb
Imports PrireNo
Imports PrireNo.ds_pln

''' <summary>
''' The kinds of planning cycle the wizard offers (ed_cylcle_type): a week from its first day
''' (ed_fdw), the days of a month, or a cycle of ed_cylcle_tot days counted from the start date.
''' </summary>
Public Enum pl_type
    semaine
    mois
    cycle
End Enum

''' <summary>
''' Planning wizard: 1. the period and the cycle, 2. a day type for each day of the cycle,
''' 3. the plan of each date, saved into pls for the employees given (Ids).
''' </summary>
Public Class uc_pln

    Public Sub New(ByVal ids As List(Of String))
        InitializeComponent()
        _Ids = ids
        _e_ids = String.Join(",", ids.Where(Function(id) Long.TryParse(id, Nothing)).ToArray())
        ed_cylcle_type.Properties.DataSource = KeyValues("Semaine", "Mois", "Cycle")
        ed_cylcle_type.Properties.DisplayMember = "v" : ed_cylcle_type.Properties.ValueMember = "k"
        ed_fdw.Properties.DataSource = KeyValues((From d In Enumerable.Range(0, 7) Select Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DayNames(d)).ToArray())
        ed_pl_upd_mthd.Properties.DataSource = KeyValues("Remplacer le planning existant", "Compléter les dates libres")
        ed_cylcle_type.EditValue = CInt(pl_type.semaine) : ed_fdw.EditValue = 1 : ed_pl_upd_mthd.EditValue = 0 : ed_cylcle_tot.EditValue = 7
        ed_sdate.EditValue = Date.Today : ed_edate.EditValue = Date.Today.AddDays(6)
        ta_dts.Fill(ds.dts)
        GridControl1.DataSource = ds.dt_days
        gc_pl_new.DataSource = ds.dt_pldates
    End Sub

    Private Shared Function KeyValues(ByVal ParamArray v() As String) As DataTable
        Dim t As New DataTable
        t.Columns.Add("k", GetType(Integer)) : t.Columns.Add("v")
        For i = 0 To v.Length - 1 : t.Rows.Add(i, v(i)) : Next
        Return t
    End Function

    ''' <summary>The day of the cycle a date falls on (1 = first).</summary>
    Private Function CycleDay(ByVal d As Date) As Integer
        Select Case _pl_type
            Case pl_type.semaine : Return (CInt(d.DayOfWeek) - CInt(ed_fdw.EditValue) + 7) Mod 7 + 1
            Case pl_type.mois : Return d.Day
            Case Else : Return CInt(d.Date.Subtract(CDate(ed_sdate.EditValue).Date).TotalDays) Mod CInt(ed_cylcle_tot.EditValue) + 1
        End Select
    End Function

    Private Sub btn2_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2_next.Click
        _pl_type = CType(CInt(ed_cylcle_type.EditValue), pl_type)
        Dim n As Integer = If(_pl_type = pl_type.semaine, 7, If(_pl_type = pl_type.mois, 31, CInt(ed_cylcle_tot.EditValue)))
        ds.dt_days.Clear()
        For i = 1 To n
            Dim name As String = If(_pl_type = pl_type.semaine, Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DayNames((CInt(ed_fdw.EditValue) + i - 1) Mod 7), "Jour " & i)
            ds.dt_days.Adddt_daysRow(i, name, 0)
        Next
        _go_preview = False
        tc.SelectedTabPage = XtraTabPage3
    End Sub

    ''' <summary>Asks frm_dt_add for a day type and the cycle days that take it.</summary>
    Private Sub btn_add_dtype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_dtype.Click
        Using frm As New frm_dt_add With {.dt_days = ds.dt_days}
            If frm.ShowDialog() <> DialogResult.OK OrElse frm.dt_id = 0 Then Exit Sub
            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In frm.checked_days
                If it.CheckState = CheckState.Checked Then ds.dt_days.First(Function(r) r.d_num = CInt(it.Value)).dt_id = frm.dt_id
            Next
            _go_preview = False
        End Using
    End Sub

    Private Sub btn_clear_dtype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear_dtype.Click
        For Each row As dt_daysRow In ds.dt_days : row.dt_id = 0 : Next
        _go_preview = False
    End Sub

    Private Sub btn3_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3_next.Click
        ds.dt_pldates.Clear()
        Dim d As Date = CDate(ed_sdate.EditValue).Date
        While d <= CDate(ed_edate.EditValue).Date
            Dim n As Integer = CycleDay(d), day = ds.dt_days.FirstOrDefault(Function(r) r.d_num = n)
            ds.dt_pldates.Adddt_pldatesRow(ds.dt_pldates.Count + 1, d, If(day Is Nothing, 0, day.dt_id))
            d = d.AddDays(1)
        End While
        _go_preview = True
        tc.SelectedTabPage = XtraTabPage4
    End Sub

    ''' <summary>Saves the plan: dates without a day type are left out; "Remplacer" first deletes the
    ''' planning of the employees over the period, "Compléter" keeps the dates already planned.</summary>
    Private Sub btn4_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4_next.Click
        If _e_ids = "" Then Exit Sub
        If CInt(ed_pl_upd_mthd.EditValue) = 0 Then DeletePlanning()
        ta_pls.Fill(ds.pls)
        For Each day As dt_pldatesRow In ds.dt_pldates.Where(Function(r) r.dt_id <> 0)
            For Each id In _e_ids.Split(","c)
                Dim d As Date = day.d_date, e_id As Integer = CInt(id)
                If Not ds.pls.Any(Function(p) p.e_id = e_id AndAlso p.pl_date.Date = d) Then ds.pls.AddplsRow(e_id, day.dt_id, d)
            Next
        Next
        ta_pls.Update(ds.pls)
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btn_clear_pln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear_pln.Click
        If _e_ids <> "" AndAlso DevExpress.XtraEditors.XtraMessageBox.Show("Effacer le planning des employés sélectionnés sur la période ?", "Planning", MessageBoxButtons.YesNo) = DialogResult.Yes Then DeletePlanning()
    End Sub

    Private Sub DeletePlanning()
        Using cn As New OleDbConnection(My.Settings.conn), cmd As New OleDbCommand("", cn)
            cmd.CommandText = "DELETE FROM pls WHERE e_id IN(" & IdsIn(cmd, _Ids) & ") AND pl_date BETWEEN ? AND ?"
            cmd.Parameters.Add("d1", OleDbType.Date).Value = CDate(ed_sdate.EditValue).Date
            cmd.Parameters.Add("d2", OleDbType.Date).Value = CDate(ed_edate.EditValue).Date
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Adds one parameter a numeric id to the command and returns the "?,?" list for IN().</summary>
    Friend Shared Function IdsIn(ByVal cmd As OleDbCommand, ByVal ids As List(Of String)) As String
        Dim nums = ids.Where(Function(id) Long.TryParse(id, Nothing)).ToList()
        For Each id In nums : cmd.Parameters.Add("e_id", OleDbType.Integer).Value = CInt(id) : Next
        Return If(nums.Count = 0, "NULL", String.Join(",", Enumerable.Repeat("?", nums.Count).ToArray()))
    End Function

    Private Sub gv_pl_new_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_pl_new.CustomColumnDisplayText
        If e.Column.FieldName = "dt_color" Then e.DisplayText = ""
    End Sub

    ''' <summary>A page is reached through its step's button: the plan only once it is built.</summary>
    Private Sub tc_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged
        If e.Page Is XtraTabPage4 AndAlso Not _go_preview Then tc.SelectedTabPage = If(ds.dt_days.Count = 0, XtraTabPage2, XtraTabPage3)
        If e.Page Is XtraTabPage3 AndAlso ds.dt_days.Count = 0 Then tc.SelectedTabPage = XtraTabPage2
    End Sub
End Class
