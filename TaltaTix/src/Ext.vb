' Extension methods shared by the forms join strings or one column of a DataTable into delimited
' text and run SQL text through OleDb, using the connection string from AppClass.GetConn. They
' also add DevExpress helpers. xColorColumn builds a xColorColumnClass that hooks the column's
' GridView events, so cells of that field show a colour instead of text. xIsValid runs the
' validation provider and then counts its invalid controls.
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports CRDal

Module Ext


    ''' <summary>
    ''' Concatène les champs selectionnés dans la collection.
    ''' </summary>
    ''' <param name="enumerable">L'objet de type IEnumerble.</param>
    ''' <returns>Retourne une chaine.</returns>
    <Extension()> _
    Public Function xConcatFeilds(ByVal enumerable As IEnumerable(Of String), ByVal separator As String) As String
        Return String.Join(separator, enumerable.ToArray)
    End Function

    ''' <summary>
    '''  Concatène les champs selectionnés dans le datatable
    ''' </summary>
    ''' <param name="dt">Le datatable à traiter.</param>
    ''' <param name="fld">Le champ à selectionner.</param>
    ''' <param name="separator">Le separateur, la virgule par défaut.</param>
    ''' <returns>Retourne une chaine de character.</returns>
    <Extension()> _
     Public Function xConcatFeilds(ByVal dt As DataTable, ByVal fld As String, Optional ByVal separator As String = ",") As String
        ' A Nothing table or a table with no rows gives an empty string rather than an error.
        If dt Is Nothing Then Return ""
        If dt.Rows.Count = 0 Then Return ""
        Dim tmp As String = String.Empty
        For Each Row As DataRow In dt.Rows
            ' Each value gets a leading separator. Rows "a" and "b" with "," build ",a,b", and the
            ' Substring below drops the first separator to give "a,b". A DBNull value becomes
            ' empty text.
            tmp &= separator & Row(fld).ToString
        Next
        Return tmp.Substring(separator.Length)
    End Function

    <Extension()> _
    Public Function xGetDatatable(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        ' The adapter makes its own connection from the connection string, and Fill opens and
        ' closes it around the query.
        Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, AppClass.GetConn)
        da.Fill(dt)
        Return dt
    End Function
    <Extension()> _
    Public Sub xExecuteSql(ByVal sql As String)
        ' The Using blocks dispose the command and the connection even when ExecuteNonQuery
        ' throws.
        Using cn As New System.Data.OleDb.OleDbConnection(AppClass.GetConn)
            cn.Open()
            Using cmd As New System.Data.OleDb.OleDbCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
            cn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' True when the list holds the text, as frm_emps and frm_tags_edit check a badge or tag number
    ''' against the numbers already used.
    ''' </summary>
    <Extension()> _
    Public Function xIn(ByVal s As String, ByVal lst As IEnumerable(Of String)) As Boolean
        Return lst.Contains(s)
    End Function

    <Extension()> _
    Public Function xColorColumn(ByVal col As GridColumn) As xColorColumnClass
        Return New xColorColumnClass(col)

    End Function

    <Extension()> _
    Public Function xIsValid(ByRef vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider) As Boolean
        ' Validate must run first, or GetInvalidControls reports the state left by an earlier
        ' check.
        vp.Validate()
        Return vp.GetInvalidControls.Count = 0
    End Function

    Public Class xColorColumnClass
        Private _fn As String
        Public Sub New(ByVal col As GridColumn)
            _fn = col.FieldName
            With CType(col.View, GridView)
                ' Both handlers are attached to the whole view and fire for every column, so each
                ' one filters on the stored field name _fn.
                AddHandler .CustomDrawCell, New Global.DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventHandler(AddressOf xColorColumn_CustomDrawCell)
                AddHandler .CustomColumnDisplayText, New  _
                 Global.DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventHandler(AddressOf _
                  xColorColumn_CustomColumnDisplayText)
            End With
            ' Equal minimum and maximum pin the column to a fixed 25-pixel swatch.
            col.MaxWidth = 25
            col.MinWidth = 25
        End Sub
        Public Sub xColorColumn_CustomDrawCell(ByVal sender As Object, ByVal e As Global.DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
            If e.Column.FieldName = _fn AndAlso e.CellValue IsNot DBNull.Value Then
                ' The cell value is read as an ARGB integer. The fore and back colours are the
                ' same, so only a solid swatch shows.
                e.Appearance.BackColor = Color.FromArgb(e.CellValue)
                e.Appearance.ForeColor = Color.FromArgb(e.CellValue)
            End If
        End Sub

        Public Sub xColorColumn_CustomColumnDisplayText(ByVal sender As Object, ByVal e As Global.DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs)
            If e.Column.FieldName = _fn Then
                ' The text is blanked as well, so the raw number never appears in the cell, even
                ' where no colour is drawn.
                e.DisplayText = ""
            End If
        End Sub
    End Class

End Module
