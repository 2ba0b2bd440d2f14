' Adds a quick column-customization layer to a DevExpress GridView. GridViewQuickMenu hooks the
' view's indicator drawing, mouse and popup-menu events: it turns the header indicator cell into a
' button, and it adds column menu items that edit a column's options, add a computed column or
' delete one. A press and then a release on that button move a three-value state from None through
' Pressed to Shown. Reaching Shown builds a GridViewQuickColumnCustomizationContainerEdit, whose
' popup form hosts a GridViewQuickMenuForm, and closing the popup disposes the editor and resets
' the state. Column layout is written to and read back from a ds_grids dataset, stored as XML
' files.
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid

''' <summary>
''' The state, drawing and layout members work on the view given to the constructor, reached through
''' View.
''' </summary>
Public Class GridViewQuickMenu

    ''' <summary>
    ''' The column comes from the Tag that _ShowGridMenu set on the clicked item, and the options
    ''' dialog is disposed as soon as it closes.
    ''' </summary>
    Private Sub ColOptionsItemClick(sender As Object, e As EventArgs)
        Dim col As GridColumn = CType(CType(sender, DevExpress.Utils.Menu.DXMenuItem).Tag, GridColumn)
        Dim curView As GridView = CType(col.View, GridView)
        Dim cr As Rectangle = CType(curView.GetViewInfo(), DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo).ColumnsInfo(col).Bounds
        Dim frm As New frm_col_options(col, New Point(-1, 0))
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' The second button is the default, so Enter on the prompt cancels and only an explicit OK
    ''' removes the column.
    ''' </summary>
    Private Sub ColDeleteItemClick(sender As Object, e As EventArgs)
        Dim col As GridColumn = CType(CType(sender, DevExpress.Utils.Menu.DXMenuItem).Tag, GridColumn)
        Dim curView As GridView = CType(col.View, GridView)
        If XtraMessageBox.Show("Procéder à la suppression?", "Suppression!", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.OK Then View.Columns.Remove(col)
    End Sub
    ''' <summary>
    ''' New computed columns are numbered past the highest existing cc_ field, defaulting to Decimal
    ''' until the options dialog sets their type.
    ''' </summary>
    Private Sub ColAddItemClick(sender As Object, e As EventArgs)
        Dim oCol = New GridColumn
        ' The text after "cc_" is read as an integer. For example, existing fields cc_1 and cc_3
        ' give a maximum of 3 and a new field cc_4, and with no cc_ fields the name is cc_1.
        Dim q = From col As GridColumn In View.Columns Where col.FieldName.StartsWith("cc_") Select CInt(col.FieldName.Replace("cc_", ""))
        Dim cc_inc As Integer = 1
        If q.Count > 0 Then cc_inc = q.Max + 1
        With oCol
            .FieldName = "cc_" & cc_inc
            .UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        End With

        Dim frm As New frm_col_options(oCol, New Point(-10, -10))
        ' The column is added to the view only when the dialog returns OK; otherwise it is
        ' dropped.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            With View
                .BeginUpdate()
                With oCol
                    .VisibleIndex = 0
                    ' The type chosen in the dialog replaces the Decimal default set above.
                    .UnboundType = CInt(frm.ed_type.EditValue)
                    .ShowUnboundExpressionMenu = True
                    .Fixed = FixedStyle.Right
                    .Visible = True
                End With
                View.Columns.Add(oCol)
                View.EndUpdate()
            End With
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Extends only the column header menu, and only when the click hit a column. The item tags
    ''' carry that column to the click handlers.
    ''' </summary>
    Private Sub _ShowGridMenu(sender As Object, e As PopupMenuShowingEventArgs)
        Dim isColumnMenu = e.MenuType = GridMenuType.Column AndAlso e.HitInfo.InColumn
        Dim _showcol As DevExpress.XtraGrid.Menu.GridViewColumnMenu
        Dim subitemcols As DevExpress.Utils.Menu.DXMenuItem
        If isColumnMenu Then
            _showcol = CType(e.Menu, DevExpress.XtraGrid.Menu.GridViewColumnMenu)
            If _showcol.Column IsNot Nothing Then
                subitemcols = New DevExpress.Utils.Menu.DXMenuItem("Options", AddressOf ColOptionsItemClick)
                With subitemcols
                    .Image = My.Resources.config
                    .BeginGroup = True
                    .Tag = e.HitInfo.Column
                End With
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(subitemcols)

                subitemcols = New DevExpress.Utils.Menu.DXMenuItem("Ajouter", AddressOf ColAddItemClick)
                With subitemcols
                    .Image = My.Resources.column_add
                    .BeginGroup = True
                End With
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(subitemcols)

                ' The enum converts to Boolean, and Bound is zero, so the delete item is offered
                ' only for unbound columns.
                If e.HitInfo.Column.UnboundType Then
                    subitemcols = New DevExpress.Utils.Menu.DXMenuItem("Supprimer", AddressOf ColDeleteItemClick)
                    With subitemcols
                        .Image = My.Resources.column_del
                        .BeginGroup = True
                        .Tag = e.HitInfo.Column
                    End With
                    CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(subitemcols)
                End If
            End If
        End If
    End Sub

    Private view_Renamed As DevExpress.XtraGrid.Views.Grid.GridView
    Private state_Renamed As ColumnCustomizationState = ColumnCustomizationState.None
    Private containerEdit_Renamed As GridViewQuickColumnCustomizationContainerEdit

    ''' <summary>
    ''' The optional path is stored in the view's Tag. The four handlers wire the indicator button,
    ''' its press and release, and the column menu.
    ''' </summary>
    Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView, Optional path As String = "")
        view.Tag = path

        view_Renamed = view
        AddHandler View.CustomDrawRowIndicator, AddressOf View_CustomDrawRowIndicator
        AddHandler View.MouseDown, AddressOf View_MouseDown
        AddHandler View.MouseUp, AddressOf View_MouseUp
        AddHandler View.PopupMenuShowing, AddressOf _ShowGridMenu
    End Sub


    Public ReadOnly Property View() As DevExpress.XtraGrid.Views.Grid.GridView

        Get
            Return view_Renamed
        End Get
    End Property

    Private popupSize_Renamed As Size = Size.Empty
    Private columnButtonLoation As Point = Point.Empty
    ''' <summary>
    ''' An empty size leaves the popup editor at the indicator cell's bounds.
    ''' </summary>
    Public Property PopupSize() As Size
        Get
            Return popupSize_Renamed
        End Get
        Set
            popupSize_Renamed = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting an unchanged value, or any value while the view has no columns, does nothing. Each
    ''' real change repaints the indicator cell, and a change to Shown opens the popup.
    ''' </summary>
    Private Property State() As ColumnCustomizationState
        Get
            Return state_Renamed
        End Get
        Set
            If State = Value Then
                Return
            End If
            If View.Columns.Count <= 0 Then
                Return
            End If
            state_Renamed = Value
            InvalidateIndicator()
            If State = ColumnCustomizationState.Shown Then
                ShowCustomization()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A press on the column button arms it, and a press anywhere else clears it.
    ''' </summary>
    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If IsCursorOnColumnButton(e) Then
            State = ColumnCustomizationState.Pressed
        Else
            State = ColumnCustomizationState.None
        End If
    End Sub
    ''' <summary>
    ''' The popup opens only when the release lands on the button after a press there; releasing
    ''' elsewhere cancels.
    ''' </summary>
    Private Sub View_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If State <> ColumnCustomizationState.Pressed Then
            Return
        End If
        If IsCursorOnColumnButton(e) Then
            State = ColumnCustomizationState.Shown
        Else
            State = ColumnCustomizationState.None
        End If
    End Sub
    ''' <summary>
    ''' Only the cell with row handle Integer.MinValue is custom drawn here; other rows keep default
    ''' painting. Any state other than None draws that cell pressed.
    ''' </summary>
    Private Sub View_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs)
        If e.RowHandle <> Integer.MinValue Then
            Return
        End If
        e.Info.ImageIndex = -1
        If Not State = ColumnCustomizationState.None Then
            CType(e.Info, ObjectInfoArgs).State = ObjectState.Pressed
        End If
        e.Painter.DrawObject(e.Info)
        Dim indicatorBounds As Rectangle = e.Bounds
        indicatorBounds.Inflate(-1, -1)
        ' The 16-pixel icon is centred in the bounds shrunk by one pixel per side. For example, a
        ' width of 20 gives X + 2, and for 21, (5)/2 = 2.5 rounds to 2 when converted to Integer.
        Dim x As Integer = indicatorBounds.X + (indicatorBounds.Width - 16) / 2
        Dim y As Integer = indicatorBounds.Y + (indicatorBounds.Height - 16) / 2
        e.Graphics.DrawImageUnscaled(My.Resources.config, x, y)
        e.Handled = True

        CType(e.Info, StyleObjectInfoArgs).Appearance.ForeColor = Color.Blue

        e.Handled = True
    End Sub

    Private Enum ColumnCustomizationState
        None
        Pressed
        Shown
    End Enum

    ''' <summary>
    ''' A fresh editor is built for each showing, because OnClosed disposes the previous one.
    ''' </summary>
    Private Sub ShowCustomization()
        SetupContainerEdit()
        ContainerEdit.ShowPopup()
    End Sub

    ''' <summary>
    ''' Returns the bounds of the indicator entry in the view's column info, or Rectangle.Empty when
    ''' there is none.
    ''' </summary>
    Private Function GetColumnButtonBounds() As Rectangle

        Dim vi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo = TryCast(View.GetViewInfo(), DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo)
        For i As Integer = 0 To vi.ColumnsInfo.Count - 1
            If vi.ColumnsInfo(i).Type = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridColumnInfoType.Indicator Then Return vi.ColumnsInfo(i).Bounds
        Next
        Return Rectangle.Empty
    End Function

    Private Sub InvalidateIndicator()
        View.InvalidateRect(GetColumnButtonBounds())
    End Sub

    ''' <summary>
    ''' The mouse arguments are converted to grid coordinates and hit-tested against the view's
    ''' column button.
    ''' </summary>
    Private Function IsCursorOnColumnButton(ByVal e As EventArgs) As Boolean
        Dim me_args As DXMouseEventArgs = DXMouseEventArgs.GetMouseArgs(View.GridControl, e)
        Dim vi = View.CalcHitInfo(me_args.Location)

        Return (View.CalcHitInfo(me_args.Location).HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.ColumnButton)
    End Function

    Protected ReadOnly Property ContainerEdit() As GridViewQuickColumnCustomizationContainerEdit
        Get
            Return containerEdit_Renamed
        End Get
    End Property
    ''' <summary>
    ''' The editor is made transparent, borderless and buttonless, and it is placed over the
    ''' indicator cell on the grid control, so its popup opens from that cell. The Closed handler
    ''' must be attached here, since each call creates a new editor.
    ''' </summary>
    Private Sub SetupContainerEdit()
        containerEdit_Renamed = New GridViewQuickColumnCustomizationContainerEdit(View, Me)
        ContainerEdit.Text = String.Empty
        Dim repositoryItem As RepositoryItem = ContainerEdit.Properties
        repositoryItem.AutoHeight = False
        repositoryItem.LookAndFeel.ParentLookAndFeel = View.GridControl.LookAndFeel
        repositoryItem.Appearance.BackColor = Color.Transparent
        repositoryItem.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Dim ri As RepositoryItemButtonEdit = ContainerEdit.Properties
        ri.Buttons.Clear()

        AddHandler ContainerEdit.Closed, AddressOf OnClosed

        ContainerEdit.Bounds = GetColumnButtonBounds()
        If Not PopupSize.IsEmpty Then ContainerEdit.Size = PopupSize
        ContainerEdit.Parent = View.GridControl
    End Sub
    ''' <summary>
    ''' Disposing the editor and clearing the field lets the next Shown state build a new one, and
    ''' resetting the state repaints the indicator as released.
    ''' </summary>
    Private Sub OnClosed(ByVal sender As Object, ByVal e As ClosedEventArgs)
        ContainerEdit.Dispose()
        containerEdit_Renamed = Nothing
        State = ColumnCustomizationState.None
    End Sub

    ''' <summary>
    ''' Rebuilds the cols table of the given dataset from the view and returns that same dataset.
    ''' Columns whose field starts with "kx" are not saved.
    ''' </summary>
    Public Overridable Function SaveGridData(ds_view As ds_grids) As ds_grids

        ds_view.cols.Clear()
        ' Hidden columns have VisibleIndex -1, so they come first; visible columns follow in
        ' display order.
        Dim q = From col As GridColumn In View.Columns Order By col.VisibleIndex
        Dim vi As Integer = 0
        For Each col As GridColumn In q
            If Not col.FieldName.StartsWith("kx") Then
                Dim cel As ds_grids.colsRow = ds_view.cols.NewcolsRow()
                cel.col_field = col.FieldName
                cel.col_caption = col.Caption
                cel.col_position = col.VisibleIndex
                ' A hidden column is saved at position -1. A visible one keeps its old index in
                ' the row while the view is renumbered from 0. For example, indexes 0, 2, 5 are
                ' saved as 0, 2, 5 and become 0, 1, 2 in the view.
                If col.VisibleIndex = -1 Then
                    cel.col_visible = False
                    cel.col_position = -1
                Else
                    col.VisibleIndex = vi
                    vi += 1
                End If


                cel.col_dtype = CInt(col.UnboundType)
                cel.col_expression = col.UnboundExpression

                cel.col_format = col.DisplayFormat.FormatType
                cel.col_fstring = col.DisplayFormat.FormatString

                cel.col_order = col.SortOrder
                cel.col_order_type = col.SortMode

                cel.col_grp_idx = col.GroupIndex
                cel.col_grp_tvl = col.GroupInterval

                ds_view.cols.AddcolsRow(cel)
            End If
        Next

        Return ds_view
    End Function
    ''' <summary>
    ''' Returns Nothing when the file is absent; otherwise the dataset is read with the schema
    ''' stored in the file.
    ''' </summary>
    Public Overridable Function LoadGridData(fn As String) As ds_grids
        If My.Computer.FileSystem.FileExists(fn) Then
            Dim ds_vue As New ds_grids
            ds_vue.ReadXml(fn, System.Data.XmlReadMode.ReadSchema)
            Return ds_vue
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Same read as LoadGridData, but the layout is also applied to the view before it is returned.
    ''' </summary>
    Public Overridable Function FullLoadGridData(fn As String) As ds_grids
        If My.Computer.FileSystem.FileExists(fn) Then
            Dim ds_vue As New ds_grids
            ds_vue.ReadXml(fn, System.Data.XmlReadMode.ReadSchema)
            OrganizeGrid(ds_vue)
            Return ds_vue
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Applies a saved layout: bound rows are matched by field name to the columns rebuilt from the
    ''' data source, and unbound rows are re-created. "kx" columns are then formatted, grouping is
    ''' restored, and the columns are best-fitted.
    ''' </summary>
    Public Overridable Sub OrganizeGrid(ds_view As ds_grids)
        Try
            View.BeginUpdate()
            ' Clearing and repopulating makes the view's columns mirror the current data source,
            ' so saved bound rows whose fields no longer exist are skipped.
            View.Columns.Clear()
            View.EndUpdate()
            View.PopulateColumns()

            If View.Columns.Count > 0 Then
                View.BeginUpdate()

                ' Rows with col_dtype Bound are data-source columns pinned left. The rest are computed
                ' columns, added back with AddField and pinned right.
                For Each row As ds_grids.colsRow In ds_view.cols.Where(Function(q) q.col_dtype = UnboundColumnType.Bound)
                    If Not View.Columns(row.col_field) Is Nothing Then
                        With View.Columns(row.col_field)
                            .Caption = row.col_caption
                            .VisibleIndex = row.col_position
                            If .VisibleIndex = -1 Then .Visible = False
                            .UnboundType = DevExpress.Data.UnboundColumnType.Bound
                            .Fixed = FixedStyle.Left

                            .DisplayFormat.FormatType = row.col_format
                            ' A Custom format type gets an Int2DurationFormatter, and the saved
                            ' format string is applied after it.
                            If .DisplayFormat.FormatType = FormatType.Custom Then
                                .DisplayFormat.Format = New Int2DurationFormatter
                            End If
                            .DisplayFormat.FormatString = row.col_fstring

                            .SortOrder = row.col_order
                            .SortMode = row.col_order_type
                        End With
                    End If
                Next

                For Each row As ds_grids.colsRow In ds_view.cols.Where(Function(q) Not q.col_dtype = UnboundColumnType.Bound)
                    ' AddField creates the computed column, which is given its saved type and
                    ' expression.
                    With View.Columns.AddField(row.col_field)
                        .Caption = row.col_caption
                        .VisibleIndex = row.col_position
                        If .VisibleIndex = -1 Then .Visible = False
                        .UnboundType = row.col_dtype
                        .UnboundExpression = row.col_expression
                        .ShowUnboundExpressionMenu = True
                        .Fixed = FixedStyle.Right
                        .DisplayFormat.FormatType = row.col_format
                        If .DisplayFormat.FormatType = FormatType.Custom Then
                            .DisplayFormat.Format = New Int2DurationFormatter
                        End If
                        .DisplayFormat.FormatString = row.col_fstring
                        .SortOrder = row.col_order
                        .SortMode = row.col_order_type
                    End With
                Next

                ' Field names are split on underscores, and the second part picks IN or OUT. For
                ' example, kx_i_3 gives "IN 2" from (3-1)/2+1, and kx_o_4 gives "OUT 2" from 4/2.
                For Each gc As GridColumn In From c As GridColumn In View.Columns Where c.FieldName.StartsWith("kx")
                    gc.AppearanceHeader.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
                    gc.DisplayFormat.FormatType = FormatType.DateTime
                    gc.DisplayFormat.FormatString = "HH:mm"
                    Dim sp = gc.FieldName.Split("_"c)
                    If sp(1) = "i" Then
                        gc.Caption = "IN " & ((CInt(sp(2)) - 1) / 2 + 1)
                        gc.AppearanceHeader.ForeColor = Color.DarkGreen
                    ElseIf sp(1) = "o" Then
                        gc.Caption = "OUT " & CInt(sp(2)) / 2
                        gc.AppearanceHeader.ForeColor = Color.Red
                    End If
                Next

                ' Group indexes are applied in ascending order, so the levels are set from the
                ' outermost down. Rows without grouping (-1) and rows whose field is missing from
                ' the view are skipped.
                For Each row As ds_grids.colsRow In ds_view.cols.Where(Function(q) Not q.col_grp_idx = -1).OrderBy(Function(q) q.col_grp_idx)
                    If View.Columns(row.col_field) Is Nothing Then Continue For
                    With View.Columns(row.col_field)
                        .GroupIndex = row.col_grp_idx
                        .GroupInterval = row.col_grp_tvl
                    End With
                Next

                View.EndUpdate()

                View.BestFitColumns()

            End If

        Catch ex As Exception
            ' A layout that fails part way is reported, and the view is let out of its update.
            View.EndUpdate()
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
''' <summary>
''' Invisible editor whose only role is to open the customization popup for the view and quick menu
''' it was built with.
''' </summary>
Public Class GridViewQuickColumnCustomizationContainerEdit
    Inherits BlobBaseEdit

    Private view As GridView
    Private _gqm As GridViewQuickMenu
    Public Sub New(view As GridView, gqm As GridViewQuickMenu)
        Me.view = view
        _gqm = gqm
    End Sub
    ''' <summary>
    ''' The popup receives this editor as owner, together with the same view and quick menu.
    ''' </summary>
    Protected Overrides Function CreatePopupForm() As XtraEditors.Popup.PopupBaseForm
        Return New GridViewQuickColumnCustomizationPopup(Me, view, _gqm)
    End Function

    Protected Overrides Sub OnPopupClosing(ByVal e As DevExpress.XtraEditors.Controls.CloseUpEventArgs)
        MyBase.OnPopupClosing(e)
    End Sub
End Class

''' <summary>
''' Popup form that hosts a GridViewQuickMenuForm built for the view and quick menu.
''' </summary>
Public Class GridViewQuickColumnCustomizationPopup
    Inherits DevExpress.XtraEditors.Popup.BlobBasePopupForm

    Private view_Renamed As GridView
    Private checkListBox_Renamed As CheckedListBoxControl
    Private btn As New SimpleButton
    Private uc As GridViewQuickMenuForm
    Private _gqm As GridViewQuickMenu

    Public Sub New(ByVal ownerEdit As BlobBaseEdit, ByVal view As GridView, gqm As GridViewQuickMenu)
        MyBase.New(ownerEdit)
        _gqm = gqm
        uc = New GridViewQuickMenuForm(view, Me, _gqm)
        view_Renamed = view
        Controls.Add(uc)
    End Sub

    Protected ReadOnly Property View() As GridView
        Get
            Return view_Renamed
        End Get
    End Property

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Enter is marked handled and not passed to the base form, so it does not reach the popup's
    ''' own key handling.
    ''' </summary>
    Public Overrides Sub ProcessKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            e.Handled = True
        Else
            MyBase.ProcessKeyDown(e)
        End If
    End Sub

    ''' <summary>
    ''' The form is made 100 pixels taller and fixed in size, and the hosted control fills it. The
    ''' OK and close buttons are hidden once the base form has been shown.
    ''' </summary>
    Public Overrides Sub ShowPopupForm()

        Me.BeginControlUpdate()
        Try
            Me.Size = New Size(Me.Size.Width, Me.Size.Height + 100)
            uc.Size = New Size(Me.Size.Width, Me.Size.Height)
            Me.SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
            Me.AllowSizing = False

        Finally
            Me.EndControlUpdate()
        End Try
        MyBase.ShowPopupForm()
        Me.OkButton.Visible = False
        Me.CloseButton.Visible = False
    End Sub
End Class
