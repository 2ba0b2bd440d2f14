' Dialog that edits one grid column's display format, format string, caption and, for unbound
' columns, its unbound type. The constructor copies the column's settings into the editors and
' places the form, Load fills the two lookup lists, and OK writes the editor values back onto the
' same column object. Changes reach the column only when OK is clicked.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Public Class frm_col_options

    Dim _col As GridColumn

    Public Sub New(ByVal column As GridColumn, ByVal position As System.Drawing.Point)
        InitializeComponent()
        _col = column
        ' Maps the format type to the lookup key; Custom is shown as "time". Any other format type
        ' leaves the editor unset.
        Select Case _col.DisplayFormat.FormatType
            Case DevExpress.Utils.FormatType.None
                ed_format_type.EditValue = ""
            Case DevExpress.Utils.FormatType.Numeric
                ed_format_type.EditValue = "num"
            Case DevExpress.Utils.FormatType.DateTime
                ed_format_type.EditValue = "date"
            Case DevExpress.Utils.FormatType.Custom
                ed_format_type.EditValue = "time"
        End Select
        ed_format_string.EditValue = _col.DisplayFormat.FormatString
        ed_field.EditValue = _col.FieldName
        ' An empty caption displays the field name, so OK then stores the field name as the
        ' caption.
        If _col.Caption = "" Then
            ed_caption.EditValue = _col.FieldName
        Else
            ed_caption.EditValue = _col.Caption
        End If
        ' The type editor is shown only for unbound columns.
        If _col.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
            ed_type.EditValue = _col.UnboundType
            lci_unbound.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        ' A negative X means no position was given, so the form is centred on its parent.
        If position.X < 0 Then
            Me.StartPosition = FormStartPosition.CenterParent
        Else
            Me.Location = position
        End If
    End Sub

    Private Sub frm_col_format_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These keys must match the ones used in the constructor and in btn_ok_Click.
        Dim DT = New ds_app.dt_kvsDataTable
        With DT
            .Adddt_kvsRow("", "")
            .Adddt_kvsRow("num", "Numerique")
            .Adddt_kvsRow("date", "Date/Temps")
            .Adddt_kvsRow("time", "Durée (H:mm)/H%")
        End With
        ed_format_type.Properties.DataSource = DT

        Dim DT2 = New ds_app.dt_kviDataTable
        With DT2
            ' Rows are keyed by the enum value, so EditValue can be assigned straight back to
            ' UnboundType.
            .Adddt_kviRow(DevExpress.Data.UnboundColumnType.Decimal, "Numerique")
            .Adddt_kviRow(DevExpress.Data.UnboundColumnType.DateTime, "Date/Temps")
            .Adddt_kviRow(DevExpress.Data.UnboundColumnType.String, "Charactères")
            .Adddt_kviRow(DevExpress.Data.UnboundColumnType.Boolean, "Binaire")
        End With
        ed_type.Properties.DataSource = DT2

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' A key not in the list leaves the format type unchanged; "time" also attaches the
        ' duration formatter.
        Select Case ed_format_type.EditValue
            Case ""
                _col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
            Case "num"
                _col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Case "date"
                _col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            Case "time"
                _col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                _col.DisplayFormat.Format = New Int2DurationFormatter
        End Select
        _col.DisplayFormat.FormatString = ed_format_string.EditValue
        _col.Caption = ed_caption.EditValue
        ' Checking the current type keeps bound columns bound.
        If _col.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
            _col.UnboundType = ed_type.EditValue
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        ' Nothing is written to the column.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
