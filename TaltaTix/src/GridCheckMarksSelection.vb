Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

''' <summary>
''' Adds a check-mark column to a grid view: a click on a row's box ticks or unticks the row;
''' the ticked rows are read back in the order they were ticked.
''' </summary>
Public Class GridCheckMarksSelection
    Private ReadOnly _view As GridView
    Private ReadOnly _selection As New ArrayList
    Private ReadOnly _column As GridColumn

    Public Sub New(ByVal view As GridView)
        _view = view
        _column = New GridColumn With {.FieldName = "CheckMarkSelection", .Caption = " ", .UnboundType = DevExpress.Data.UnboundColumnType.Boolean, .ColumnEdit = New RepositoryItemCheckEdit, .Width = 20}
        ' The box is toggled on the view's cell click, so it works on read-only views too.
        _column.OptionsColumn.AllowEdit = False
        _view.Columns.Add(_column)
        _column.VisibleIndex = _view.Columns.Count
        AddHandler _view.CustomUnboundColumnData, AddressOf View_CustomUnboundColumnData
        AddHandler _view.RowCellClick, AddressOf View_RowCellClick
    End Sub

    Public ReadOnly Property CheckMarkColumn() As GridColumn
        Get
            Return _column
        End Get
    End Property

    Public ReadOnly Property SelectedCount() As Integer
        Get
            Return _selection.Count
        End Get
    End Property

    Public Function GetSelectedRow(ByVal index As Integer) As Object
        Return _selection(index)
    End Function

    Private Sub View_CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)
        If e.Column IsNot _column Then Return
        If e.IsGetData Then
            e.Value = _selection.Contains(e.Row)
        ElseIf Not CBool(e.Value) Then
            _selection.Remove(e.Row)
        ElseIf Not _selection.Contains(e.Row) Then
            _selection.Add(e.Row)
        End If
    End Sub

    Private Sub View_RowCellClick(ByVal sender As Object, ByVal e As RowCellClickEventArgs)
        If e.Column Is _column Then _view.SetRowCellValue(e.RowHandle, _column.FieldName, Not CBool(e.CellValue))
    End Sub
End Class
