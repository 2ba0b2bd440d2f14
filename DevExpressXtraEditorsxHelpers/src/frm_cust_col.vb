' Lets the user choose a grid column's unbound data type from a lookup of four types. Built with a
' column, it preselects that column's current type and opens at the given point; OK writes the
' choice back, while Cancel leaves the column untouched.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class frm_cust_col
    Private _col As GridColumn
    Public Sub New()
        InitializeComponent()
        ed_type.EditValue = UnboundColumnType.Decimal
    End Sub

    Public Sub New(ByVal column As GridColumn, ByVal position As Point)
        InitializeComponent()
        _col = column
        ed_type.EditValue = _col.UnboundType
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = position
    End Sub

    Private Sub frm_cust_col_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim t As New ds_app.dt_kviDataTable
        ' Each row pairs an enum value with a display label; OK converts EditValue through CInt,
        ' so it must hold the numeric value.
        t.Adddt_kviRow(UnboundColumnType.Decimal, "Numerique")
        t.Adddt_kviRow(UnboundColumnType.DateTime, "Date/Temps")
        t.Adddt_kviRow(UnboundColumnType.String, "Charactères")
        t.Adddt_kviRow(UnboundColumnType.Boolean, "Binaire")
        ed_type.Properties.DataSource = t
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' Without a column, as after the parameterless constructor, nothing is written and the
        ' form only returns OK.
        If _col IsNot Nothing Then _col.UnboundType = CType(CInt(ed_type.EditValue), UnboundColumnType)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
