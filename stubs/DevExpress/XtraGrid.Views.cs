// Stand-in for DevExpress.XtraGrid.Views (Base, Grid, BandedGrid, Layout, Grid.ViewInfo): a view
// reads the rows of its grid's data source through the grid's CurrencyManager, filters and sorts
// them into row handles, shows them in the grid's DataGridView through its columns (display text,
// cell styles, check cells), edits cells through the columns' repository editors, keeps the focused
// row and the data source position in step, and raises the events the program handles.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Design;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Drawing;
using DevExpress.XtraGrid.Menu;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Base
{
    public class BaseView : Component
    {
        public string Name { get; set; }
        public object Tag { get; set; }
        public GridControl GridControl { get; set; }
    }

    public class ColumnView : BaseView, ISupportInitialize
    {
        static readonly Type[] UnboundTypes = { typeof(object), typeof(int), typeof(decimal), typeof(DateTime), typeof(string), typeof(bool), typeof(object) };
        internal List<object> Rows = new List<object>();
        CurrencyManager cm;
        IBindingList list;
        int focused = GridControl.InvalidRowHandle, locks;
        bool syncing, pending;
        List<object> loaded = new List<object>();

        public ColumnView() { Columns = new GridColumnCollection(this); SortInfo = new GridColumnSortInfoCollection(this); }
        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
        public event UnboundExpressionEditorEventHandler UnboundExpressionEditorCreated;
        public event CustomColumnDataEventHandler CustomUnboundColumnData;

        internal List<GridColumn> VisibleColumns => Columns.Where(c => c.Order >= 0).OrderBy(c => c.Order).ToList();
        internal bool Locked => locks > 0 || (GridControl?.Locks ?? 0) > 0;
        internal bool IsRow(int rowHandle) => rowHandle >= 0 && rowHandle < Rows.Count;

        public void BeginUpdate() { locks++; }
        public void EndUpdate() { if (--locks <= 0) { locks = 0; LayoutChanged(); } }
        public void BeginDataUpdate() { BeginUpdate(); }
        public void EndDataUpdate() { EndUpdate(); }
        public void BeginInit() { BeginUpdate(); }
        public void EndInit() { EndUpdate(); }

        internal void Bind(CurrencyManager m)
        {
            if (m != cm)
            {
                if (list != null) list.ListChanged -= OnListChanged;
                if (cm != null) cm.PositionChanged -= OnPositionChanged;
                cm = m;
                list = m?.List as IBindingList;
                if (list != null) list.ListChanged += OnListChanged;
                if (cm != null) cm.PositionChanged += OnPositionChanged;
            }
            if (cm != null && Columns.Count == 0) { locks++; PopulateColumns(); locks--; }
            LayoutChanged();
        }

        internal void LayoutChanged() { if (!Locked) { OnLayout(); RefreshData(); } }
        internal virtual void OnLayout() { }
        internal virtual void OnRowsLoaded() { }
        internal virtual void Invalidate() { }

        public void PopulateColumns()
        {
            if (cm == null) return;
            BeginUpdate();
            Columns.Clear();
            foreach (PropertyDescriptor p in cm.GetItemProperties())
                if (!typeof(System.Collections.IList).IsAssignableFrom(p.PropertyType)) Columns.Add(new GridColumn { FieldName = p.Name, Visible = true });
            EndUpdate();
        }

        public void RefreshData()
        {
            if (Locked) return;
            var key = IsRow(focused) ? Key(Rows[focused]) : null;
            Rows = Load();
            int h = key != null ? HandleOf(key) : -1;
            if (h < 0 && cm != null && cm.Position >= 0 && cm.Position < cm.Count) h = HandleOf(cm.List[cm.Position]);
            int prev = focused;
            focused = Rows.Count == 0 ? GridControl.InvalidRowHandle : Math.Max(0, h);
            Summaries();
            OnRowsLoaded();
            if (focused != prev) FocusChanged(prev);
        }

        List<object> Load()
        {
            var l = new List<object>();
            if (cm == null) return l;
            foreach (var o in cm.List) l.Add(o);
            loaded = l;
            // Column filter strings are joined and passed to a DataView as a RowFilter, so they
            // are read as ADO.NET expressions, not DevExpress criteria. They only take effect when
            // the list holds DataRowView items; other lists are shown unfiltered, unlike
            // DevExpress, which filters any data source.
            var f = string.Join(" And ", Columns.Where(c => c.FilterInfo.FilterString.Length > 0).Select(c => "(" + c.FilterInfo.FilterString + ")"));
            if (f.Length > 0 && l.FirstOrDefault() is DataRowView v)
            {
                var keep = new HashSet<DataRow>(new DataView(v.Row.Table, f, null, DataViewRowState.CurrentRows).Cast<DataRowView>().Select(x => x.Row));
                l = l.Where(o => keep.Contains(((DataRowView)o).Row)).ToList();
            }
            IOrderedEnumerable<object> q = null;
            var cmp = Comparer<object>.Create(Compare);
            foreach (var s in SortInfo)
            {
                var c = s.Column;
                Func<object, object> k = o => GetValue(o, c);
                bool d = s.SortOrder == ColumnSortOrder.Descending;
                q = q == null ? (d ? l.OrderByDescending(k, cmp) : l.OrderBy(k, cmp)) : (d ? q.ThenByDescending(k, cmp) : q.ThenBy(k, cmp));
            }
            return q?.ToList() ?? l;
        }

        static int Compare(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            if (a == null || b == null) return a == null ? (b == null ? 0 : -1) : 1;
            return a is IComparable x && a.GetType() == b.GetType() ? x.CompareTo(b) : string.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture);
        }

        static object Key(object row) => (row as DataRowView)?.Row ?? row;
        int HandleOf(object row) { var k = Key(row); return Rows.FindIndex(r => Equals(Key(r), k)); }

        bool OffThread(bool rows = true)
        {
            var g = GridControl;
            if (g == null || !g.IsHandleCreated || !g.InvokeRequired) return false;
            // Other rows are read while that thread waits: read meanwhile, the table's indexes could change
            // under the grid. The same rows (compared on that thread) are only drawn again.
            if (rows && !cm.List.Cast<object>().Select(Key).SequenceEqual(loaded.Select(Key))) g.Invoke(new Action(RefreshData));
            else if (!pending) { pending = true; g.BeginInvoke(new Action(() => { pending = false; Summaries(); Invalidate(); })); }
            return true;
        }

        // A change whose event an earlier handler of the data source broke off never reached the view
        // (Mono's DataView drops the exception: a PositionChanged handler reading Current while Mono's
        // CurrencyManager is still at -1 over new rows): the grid reads its rows again as it paints.
        internal void CatchUp()
        {
            var g = GridControl;
            if (cm == null || cm.List.Count == loaded.Count || pending || g == null || !g.IsHandleCreated) return;
            pending = true;
            g.BeginInvoke(new Action(() => { pending = false; RefreshData(); }));
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (OffThread(e.ListChangedType != ListChangedType.ItemChanged)) return;
            if (e.ListChangedType != ListChangedType.ItemChanged) { RefreshData(); return; }
            Summaries();
            Invalidate();
        }

        void OnPositionChanged(object sender, EventArgs e)
        {
            if (OffThread() || syncing || cm.Position < 0 || cm.Position >= cm.Count) return;
            int h = HandleOf(cm.List[cm.Position]);
            syncing = true;
            try { if (h >= 0) FocusedRowHandle = h; } finally { syncing = false; }
        }

        public int FocusedRowHandle
        {
            get => focused;
            set
            {
                int h = Rows.Count == 0 ? GridControl.InvalidRowHandle : Math.Max(0, Math.Min(value, Rows.Count - 1));
                if (h == focused) return;
                int prev = focused;
                focused = h;
                OnFocusMoved();
                FocusChanged(prev);
            }
        }

        internal virtual void OnFocusMoved() { }

        void FocusChanged(int prev)
        {
            int i = GetDataSourceRowIndex(focused);
            if (!syncing && i >= 0 && i != cm.Position)
            {
                syncing = true;
                try { cm.Position = i; } finally { syncing = false; }
            }
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, focused));
            GridControl?.EmbeddedNavigator.UpdateCounter();
        }

        public int RowCount => Rows.Count;
        public bool IsFirstRow => focused == 0;
        public bool IsLastRow => focused == Rows.Count - 1;
        public DataRow GetDataRow(int rowHandle) => IsRow(rowHandle) ? (Rows[rowHandle] as DataRowView)?.Row : null;
        public DataRow GetFocusedDataRow() => GetDataRow(focused);
        public int GetFocusedDataSourceRowIndex() => GetDataSourceRowIndex(focused);

        public int GetDataSourceRowIndex(int rowHandle)
        {
            if (!IsRow(rowHandle) || cm == null) return -1;
            var k = Key(Rows[rowHandle]);
            for (int i = 0; i < cm.List.Count; i++) if (Equals(Key(cm.List[i]), k)) return i;
            return -1;
        }

        PropertyDescriptor Property(string fieldName) => cm == null || string.IsNullOrEmpty(fieldName) ? null : cm.GetItemProperties().Find(fieldName, true);
        static readonly RepositoryItemCheckEdit BoolEdit = new RepositoryItemCheckEdit();
        /// <summary>The column's editor; a Boolean field without one is shown and edited as a check box.</summary>
        internal RepositoryItem RealColumnEdit(GridColumn c) => c.ColumnEdit ?? (Property(c.FieldName)?.PropertyType == typeof(bool) ? BoolEdit : null);

        internal object GetValue(object row, GridColumn column)
        {
            if (column.UnboundType == UnboundColumnType.Bound) return Property(column.FieldName)?.GetValue(row);
            if (column.UnboundExpression.Length == 0) return UnboundData(row, column, true, null);
            if (!(row is DataRowView v)) return null;
            try
            {
                // An unbound expression is evaluated as a DataColumn expression on a one-row copy
                // of the table. So only DataRowView rows get a value (other rows give null), and
                // ADO.NET expression syntax applies, unlike DevExpress, which evaluates its own
                // expression language over any data source.
                var t = v.Row.Table.Clone();
                t.Columns.Add("\u0001", UnboundTypes[(int)column.UnboundType], column.UnboundExpression);
                t.ImportRow(v.Row);
                return t.Rows[0]["\u0001"];
            }
            catch (DataException) { return null; }
        }

        object UnboundData(object row, GridColumn column, bool get, object value)
        {
            var e = new CustomColumnDataEventArgs(column, cm?.List.IndexOf(row) ?? -1, row, get, value);
            CustomUnboundColumnData?.Invoke(this, e);
            return e.Value;
        }

        public object GetRowCellValue(int rowHandle, string fieldName)
            => !IsRow(rowHandle) ? null : Columns[fieldName] is GridColumn c ? GetValue(Rows[rowHandle], c) : Property(fieldName)?.GetValue(Rows[rowHandle]);
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(focused, fieldName);

        public void SetRowCellValue(int rowHandle, string fieldName, object value)
        {
            if (!IsRow(rowHandle)) return;
            var row = Rows[rowHandle];
            var c = Columns[fieldName];
            if (c != null && c.UnboundType != UnboundColumnType.Bound) { UnboundData(row, c, false, value); Invalidate(); return; }
            var p = Property(fieldName);
            if (value == null || value is string s && s.Length == 0 && p?.PropertyType != typeof(string)) value = DBNull.Value;
            try
            {
                if (row is DataRowView v) v.Row[p?.Name ?? fieldName] = value;
                else p?.SetValue(row, value);
            }
            catch (ArgumentException) { }
            Invalidate();
        }

        internal string GetRowDisplayText(int rowHandle, GridColumn column)
        {
            var v = GetValue(Rows[rowHandle], column);
            string t = column.DisplayFormat.FormatType != FormatType.None ? column.DisplayFormat.GetDisplayText(v)
                : column.ColumnEdit != null ? column.ColumnEdit.GetDisplayText(v)
                : v is DateTime d ? d.ToString("d") : v == null || v is DBNull ? "" : Convert.ToString(v);
            if (CustomColumnDisplayText == null) return t;
            var e = new CustomColumnDisplayTextEventArgs(rowHandle, column, v, t);
            CustomColumnDisplayText(this, e);
            return e.DisplayText;
        }

        void Summaries()
        {
            var texts = new List<string>();
            foreach (var c in VisibleColumns)
                foreach (var s in c.Summary.Where(s => s.SummaryType != SummaryItemType.None))
                {
                    var p = Property(string.IsNullOrEmpty(s.FieldName) ? c.FieldName : s.FieldName);
                    s.Calculate(Rows.Select(r => p?.GetValue(r)));
                    texts.Add(c.GetCaption() + ": " + s.GetDisplayText());
                }
            if (GridControl?.MainView != this) return;
            // The summaries of all visible columns are joined into one footer text on the grid
            // control, not drawn in cells under each column as in DevExpress. A view that is not
            // the main view calculates them but shows none.
            GridControl.Footer.Text = string.Join("    ", texts);
            GridControl.Footer.Visible = texts.Count > 0;
        }

        public void ShowUnboundExpressionEditor(GridColumn column)
        {
            var f = new UnboundColumnExpressionEditorForm(column.UnboundExpression);
            var e = new UnboundExpressionEditorEventArgs(f, column);
            UnboundExpressionEditorCreated?.Invoke(this, e);
            if (e.ShowExpressionEditor && f.ShowDialog() == DialogResult.OK) column.UnboundExpression = f.Expression;
        }
    }

    public class CustomColumnDisplayTextEventArgs : EventArgs
    {
        public CustomColumnDisplayTextEventArgs(int rowHandle, GridColumn column, object value, string displayText)
        { RowHandle = rowHandle; Column = column; Value = value; DisplayText = displayText; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object Value { get; }
        public string DisplayText { get; set; }
    }

    public delegate void CustomColumnDisplayTextEventHandler(object sender, CustomColumnDisplayTextEventArgs e);

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle) { PrevFocusedRowHandle = prevFocusedRowHandle; FocusedRowHandle = focusedRowHandle; }
        public int PrevFocusedRowHandle { get; }
        public int FocusedRowHandle { get; }
    }

    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);

    /// <summary>
    /// This stub carries no drawing surface, cell bounds or Handled flag. A CustomDrawCell handler
    /// can only set colors and a font in the appearance, unlike DevExpress, where the handler can
    /// paint the cell itself.
    /// </summary>
    public class RowCellCustomDrawEventArgs : EventArgs
    {
        public RowCellCustomDrawEventArgs(int rowHandle, GridColumn column, object cellValue, AppearanceObject appearance)
        { RowHandle = rowHandle; Column = column; CellValue = cellValue; Appearance = appearance; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public AppearanceObject Appearance { get; }
    }

    public delegate void RowCellCustomDrawEventHandler(object sender, RowCellCustomDrawEventArgs e);

    public class UnboundExpressionEditorEventArgs : EventArgs
    {
        public UnboundExpressionEditorEventArgs(Form form, GridColumn column) { ExpressionEditorForm = form; Column = column; }
        public Form ExpressionEditorForm { get; }
        public GridColumn Column { get; }
        public bool ShowExpressionEditor { get; set; } = true;
    }

    public delegate void UnboundExpressionEditorEventHandler(object sender, UnboundExpressionEditorEventArgs e);

    public class CustomColumnDataEventArgs : EventArgs
    {
        public CustomColumnDataEventArgs(GridColumn column, int listSourceRowIndex, object row, bool isGetData, object value)
        { Column = column; ListSourceRowIndex = listSourceRowIndex; Row = row; IsGetData = isGetData; Value = value; }
        public GridColumn Column { get; }
        public int ListSourceRowIndex { get; }
        public object Row { get; }
        public bool IsGetData { get; }
        public bool IsSetData => !IsGetData;
        public object Value { get; set; }
    }

    public delegate void CustomColumnDataEventHandler(object sender, CustomColumnDataEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum DrawFocusRectStyle { CellFocus, RowFocus, None }
    public enum GridMenuType { User, Summary, Column, Group, Row }

    public class GridOptionsView
    {
        readonly GridView view;
        bool showIndicator = true, showColumnHeaders = true, columnAutoWidth = true;
        internal GridOptionsView(GridView view) { this.view = view; }
        public bool ShowIndicator { get => showIndicator; set { showIndicator = value; view.LayoutChanged(); } }
        public bool ShowColumnHeaders { get => showColumnHeaders; set { showColumnHeaders = value; view.LayoutChanged(); } }
        public bool ColumnAutoWidth { get => columnAutoWidth; set { columnAutoWidth = value; view.LayoutChanged(); } }
        /// <summary>
        /// These three options are stored but never read here. No group panel, odd-row appearance
        /// or detail buttons appear, whatever they are set to, unlike DevExpress.
        /// </summary>
        public bool ShowGroupPanel { get; set; } = true;
        public bool EnableAppearanceOddRow { get; set; }
        public bool ShowDetailButtons { get; set; } = true;
    }

    public class GridOptionsBehavior
    {
        public bool Editable { get; set; } = true;
        /// <summary>
        /// Stored but never read: a left click on an editable cell opens the editor, or flips a
        /// check box, at once, whatever value this holds. In DevExpress this option changes when
        /// the editor opens.
        /// </summary>
        public EditorShowMode EditorShowMode { get; set; }
    }

    public class GridOptionsSelection
    {
        /// <summary>
        /// None of these selection options is read here, so they do not change how the focused
        /// cell, the focused row or the indicator look, unlike DevExpress.
        /// </summary>
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool UseIndicatorForSelection { get; set; } = true;
    }

    public class GridOptionsCustomization
    {
        public bool AllowRowSizing { get; set; }
    }

    public class GridView : ColumnView
    {
        BaseEdit editor;
        GridColumn editColumn;
        int editRow;
        bool moving;

        public GridView() { OptionsView = new GridOptionsView(this); }
        public GridOptionsView OptionsView { get; }
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        /// <summary>
        /// Stored but never read; the DataGridView draws the focus in its own way, whatever style
        /// is set.
        /// </summary>
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public BaseEdit ActiveEditor => editor;
        public event RowCellStyleEventHandler RowCellStyle;
        public event RowCellCustomDrawEventHandler CustomDrawCell;
        public event RowCellClickEventHandler RowCellClick;
        public event RowHeightEventHandler CalcRowHeight;
        public event RowIndicatorCustomDrawEventHandler CustomDrawRowIndicator;
        public event PopupMenuShowingEventHandler PopupMenuShowing;
        public event EventHandler DoubleClick;
        public event MouseEventHandler MouseDown, MouseUp, MouseMove;

        DataGridView Grid => GridControl?.MainView == this ? GridControl.Grid : null;
        GridColumn Col(int index) => (GridColumn)Grid.Columns[index].Tag;

        internal override void OnLayout()
        {
            var g = Grid;
            if (g == null) return;
            HideEditor();
            moving = true;
            g.Columns.Clear();
            moving = false;
            foreach (var c in VisibleColumns)
            {
                var d = RealColumnEdit(c) is RepositoryItemCheckEdit ? new DataGridViewCheckBoxColumn { ThreeState = true } : (DataGridViewColumn)new DataGridViewTextBoxColumn();
                d.HeaderText = c.GetCaption();
                d.Tag = c;
                d.MinimumWidth = Math.Max(2, c.MinWidth);
                d.Width = c.MaxWidth > 0 ? Math.Min(c.Width, c.MaxWidth) : c.Width;
                d.SortMode = DataGridViewColumnSortMode.Programmatic;
                d.Frozen = c.Fixed == FixedStyle.Left;
                if (c.OptionsColumn.FixedWidth || c.MaxWidth > 0 || d.Frozen) d.AutoSizeMode = DataGridViewAutoSizeColumnMode.None;
                d.HeaderCell.SortGlyphDirection = c.SortOrder == ColumnSortOrder.Ascending ? SortOrder.Ascending : c.SortOrder == ColumnSortOrder.Descending ? SortOrder.Descending : SortOrder.None;
                g.Columns.Add(d);
            }
            g.RowHeadersVisible = OptionsView.ShowIndicator;
            g.ColumnHeadersVisible = OptionsView.ShowColumnHeaders;
            g.AutoSizeColumnsMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
            // Columns sized to the view scroll only up and down (Mono's rounded fill widths would
            // show and hide both scroll bars in turn, painting without end).
            g.ScrollBars = OptionsView.ColumnAutoWidth ? ScrollBars.Vertical : ScrollBars.Both;
        }

        internal override void OnRowsLoaded()
        {
            var g = Grid;
            if (g == null) return;
            HideEditor();
            moving = true;
            try
            {
                g.RowCount = g.ColumnCount > 0 ? Rows.Count : 0;
                RowHeights();
            }
            finally { moving = false; }
            OnFocusMoved();
            g.Invalidate();
            GridControl.EmbeddedNavigator.UpdateCounter();
        }

        internal override void OnFocusMoved()
        {
            var g = Grid;
            if (g == null || g.ColumnCount == 0) return;
            moving = true;
            try { g.CurrentCell = IsRow(FocusedRowHandle) && FocusedRowHandle < g.RowCount ? g[Math.Max(0, g.CurrentCell?.ColumnIndex ?? 0), FocusedRowHandle] : null; }
            finally { moving = false; }
        }

        void RowHeights()
        {
            var g = Grid;
            if (CalcRowHeight != null)
                for (int h = 0; h < g.RowCount; h++)
                {
                    var e = new RowHeightEventArgs(h, g.RowTemplate.Height);
                    CalcRowHeight(this, e);
                    g.Rows[h].Height = e.RowHeight > 0 ? e.RowHeight : g.RowTemplate.Height;
                }
        }

        internal override void Invalidate() { Grid?.Invalidate(); }
        internal void CurrentCellChanged() { var g = Grid; if (!moving && g?.CurrentCell != null) FocusedRowHandle = g.CurrentCell.RowIndex; }
        internal void RaiseMouse(int kind, MouseEventArgs e)
        {
            (kind == 0 ? MouseDown : kind == 1 ? MouseUp : MouseMove)?.Invoke(this, e);
            if (kind == 1) RowHeights();
        }
        internal void RaiseDoubleClick(EventArgs e) { DoubleClick?.Invoke(this, e); }

        internal void CellValueNeeded(DataGridViewCellValueEventArgs e)
        {
            if (!IsRow(e.RowIndex)) return;
            var c = Col(e.ColumnIndex);
            e.Value = RealColumnEdit(c) is RepositoryItemCheckEdit k ? (object)k.GetCheckState(GetValue(Rows[e.RowIndex], c)) : GetRowDisplayText(e.RowIndex, c);
        }

        internal void CellFormatting(DataGridViewCellFormattingEventArgs e)
        {
            if (!IsRow(e.RowIndex) || RowCellStyle == null && CustomDrawCell == null) return;
            var c = Col(e.ColumnIndex);
            var v = GetValue(Rows[e.RowIndex], c);
            var a = new AppearanceObject();
            RowCellStyle?.Invoke(this, new RowCellStyleEventArgs(e.RowIndex, c, v, a));
            CustomDrawCell?.Invoke(this, new RowCellCustomDrawEventArgs(e.RowIndex, c, v, a));
            if (a.Options.UseBackColor) e.CellStyle.BackColor = e.CellStyle.SelectionBackColor = a.BackColor;
            if (a.Options.UseForeColor) e.CellStyle.ForeColor = e.CellStyle.SelectionForeColor = a.ForeColor;
            if (a.Options.UseFont) e.CellStyle.Font = a.Font;
        }

        internal void CellPainting(DataGridViewCellPaintingEventArgs e)
        {
            if (e.ColumnIndex >= 0 || CustomDrawRowIndicator == null) return;
            var a = new RowIndicatorCustomDrawEventArgs(e.RowIndex >= 0 ? e.RowIndex : int.MinValue, e.Graphics, e.CellBounds);
            CustomDrawRowIndicator(this, a);
            e.Handled = a.Handled;
        }

        internal void CellMouseClick(DataGridViewCellMouseEventArgs e)
        {
            var r = Grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, false);
            var p = new Point(r.X + e.X, r.Y + e.Y);
            if (e.Button == MouseButtons.Right) { ShowMenu(p); return; }
            if (e.RowIndex < 0)
            {
                if (e.ColumnIndex < 0 || Col(e.ColumnIndex).OptionsColumn.AllowSort == DefaultBoolean.False) return;
                var c0 = Col(e.ColumnIndex);
                var order = c0.SortOrder == ColumnSortOrder.Ascending ? ColumnSortOrder.Descending : ColumnSortOrder.Ascending;
                SortInfo.Clear();
                c0.SortOrder = order;
                return;
            }
            if (e.ColumnIndex < 0 || !IsRow(e.RowIndex)) return;
            var c = Col(e.ColumnIndex);
            var v = GetValue(Rows[e.RowIndex], c);
            RowCellClick?.Invoke(this, new RowCellClickEventArgs(e.Button, e.Clicks, p, e.RowIndex, c, v));
            if (!CanEdit(c)) return;
            if (RealColumnEdit(c) is RepositoryItemCheckEdit k)
                SetRowCellValue(e.RowIndex, c.FieldName, k.GetValue(k.GetCheckState(v) == CheckState.Checked ? CheckState.Unchecked : CheckState.Checked));
            else { FocusedRowHandle = e.RowIndex; ShowEditor(e.ColumnIndex); }
        }

        void ShowMenu(Point p)
        {
            var hi = CalcHitInfo(p);
            var e = new PopupMenuShowingEventArgs(hi.InColumn ? GridMenuType.Column : GridMenuType.Row, hi.InColumn ? new GridViewColumnMenu(this, hi.Column) : null, hi);
            PopupMenuShowing?.Invoke(this, e);
            if (e.Allow && e.Menu != null && e.Menu.Items.Count > 0) e.Menu.ShowPopup(Grid, p);
        }

        bool CanEdit(GridColumn c) => OptionsBehavior.Editable && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly && !(c.ColumnEdit?.ReadOnly ?? false);

        internal void ShowEditor(int column = -1)
        {
            var g = Grid;
            HideEditor();
            if (g?.CurrentCell == null || !IsRow(FocusedRowHandle)) return;
            if (column < 0) column = g.CurrentCell.ColumnIndex;
            var c = Col(column);
            if (!CanEdit(c)) return;
            var ed = (c.ColumnEdit ?? new RepositoryItemTextEdit()).CreateEditor();
            ed.Bounds = g.GetCellDisplayRectangle(column, FocusedRowHandle, false);
            ed.EditValue = GetValue(Rows[FocusedRowHandle], c);
            editor = ed; editColumn = c; editRow = FocusedRowHandle;
            ed.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) PostEditor(); else if (e.KeyCode == Keys.Escape) HideEditor(); };
            ed.Leave += (s, e) => PostEditor();
            g.Controls.Add(ed);
            ed.Focus();
        }

        public void PostEditor()
        {
            var ed = editor;
            if (ed == null) return;
            HideEditor();
            SetRowCellValue(editRow, editColumn.FieldName, ed.EditValue);
        }

        internal void HideEditor()
        {
            var ed = editor;
            editor = null;
            ed?.Parent?.Controls.Remove(ed);
        }

        public GridHitInfo CalcHitInfo(int x, int y) => CalcHitInfo(new Point(x, y));

        public GridHitInfo CalcHitInfo(Point pt)
        {
            var hi = new GridHitInfo();
            var g = Grid;
            if (g == null) return hi;
            var t = g.HitTest(pt.X, pt.Y);
            if (t.ColumnIndex >= 0) hi.Column = Col(t.ColumnIndex);
            if (t.RowIndex >= 0) hi.RowHandle = t.RowIndex;
            switch (t.Type)
            {
                case DataGridViewHitTestType.Cell:
                    hi.HitTest = OptionsCustomization.AllowRowSizing && g.GetRowDisplayRectangle(t.RowIndex, false).Bottom - pt.Y <= 3 ? GridHitTest.RowEdge : GridHitTest.RowCell;
                    break;
                case DataGridViewHitTestType.ColumnHeader: hi.HitTest = GridHitTest.Column; break;
                case DataGridViewHitTestType.RowHeader: hi.HitTest = GridHitTest.RowIndicator; break;
                case DataGridViewHitTestType.TopLeftHeader: hi.HitTest = GridHitTest.ColumnButton; break;
                default: hi.HitTest = g.ClientRectangle.Contains(pt) ? GridHitTest.EmptyRow : GridHitTest.None; break;
            }
            return hi;
        }

        public GridViewInfo GetViewInfo()
        {
            var g = Grid;
            var vi = new GridViewInfo { Grid = g };
            if (g == null) return vi;
            if (g.RowHeadersVisible) vi.ColumnsInfo.Add(new GridColumnInfoArgs { Type = GridColumnInfoType.Indicator, Bounds = g.GetCellDisplayRectangle(-1, -1, false) });
            for (int i = 0; i < g.ColumnCount; i++)
            {
                var r = g.GetCellDisplayRectangle(i, -1, false);
                vi.ColumnsInfo.Add(new GridColumnInfoArgs { Column = Col(i), Bounds = r, CaptionRect = Rectangle.Inflate(r, -2, -2) });
            }
            return vi;
        }

        public void InvalidateRect(Rectangle r) { Grid?.Invalidate(r); }
        public void RefreshRow(int rowHandle) { if (IsRow(rowHandle) && rowHandle < (Grid?.RowCount ?? 0)) Grid.InvalidateRow(rowHandle); }

        public void BestFitColumns()
        {
            var g = Grid;
            if (g == null) return;
            foreach (DataGridViewColumn d in g.Columns)
            {
                // The widest of the caption and the rows' texts (Mono's GetPreferredWidth measures nothing).
                int w = TextRenderer.MeasureText(d.HeaderText, g.Font).Width;
                for (int h = 0; h < Rows.Count; h++) w = Math.Max(w, TextRenderer.MeasureText(GetRowDisplayText(h, Col(d.Index)), g.Font).Width);
                if (d.InheritedAutoSizeMode == DataGridViewAutoSizeColumnMode.Fill) d.FillWeight = w + 12;
                else d.Width = w + 12;
            }
        }
    }

    public class RowCellStyleEventArgs : EventArgs
    {
        public RowCellStyleEventArgs(int rowHandle, Columns.GridColumn column, object cellValue, AppearanceObject appearance)
        { RowHandle = rowHandle; Column = column; CellValue = cellValue; Appearance = appearance; }
        public int RowHandle { get; }
        public Columns.GridColumn Column { get; }
        public object CellValue { get; }
        public AppearanceObject Appearance { get; }
    }

    public delegate void RowCellStyleEventHandler(object sender, RowCellStyleEventArgs e);

    public class RowCellClickEventArgs : MouseEventArgs
    {
        public RowCellClickEventArgs(MouseButtons button, int clicks, Point location, int rowHandle, Columns.GridColumn column, object cellValue)
            : base(button, clicks, location.X, location.Y, 0) { RowHandle = rowHandle; Column = column; CellValue = cellValue; }
        public int RowHandle { get; }
        public Columns.GridColumn Column { get; }
        public object CellValue { get; }
    }

    public delegate void RowCellClickEventHandler(object sender, RowCellClickEventArgs e);

    public class RowHeightEventArgs : EventArgs
    {
        public RowHeightEventArgs(int rowHandle, int rowHeight) { RowHandle = rowHandle; RowHeight = rowHeight; }
        public int RowHandle { get; }
        public int RowHeight { get; set; }
    }

    public delegate void RowHeightEventHandler(object sender, RowHeightEventArgs e);

    public class RowIndicatorCustomDrawEventArgs : EventArgs
    {
        public RowIndicatorCustomDrawEventArgs(int rowHandle, Graphics graphics, Rectangle bounds)
        {
            RowHandle = rowHandle; Graphics = graphics; Bounds = bounds;
            Info = new StyleObjectInfoArgs(new GraphicsCache(graphics)) { Bounds = bounds };
        }
        public int RowHandle { get; }
        public Graphics Graphics { get; }
        public Rectangle Bounds { get; }
        public StyleObjectInfoArgs Info { get; }
        public ObjectPainter Painter { get; } = new ObjectPainter(ObjectPainter.Kind.Button);
        public bool Handled { get; set; }
    }

    public delegate void RowIndicatorCustomDrawEventHandler(object sender, RowIndicatorCustomDrawEventArgs e);

    public class PopupMenuShowingEventArgs : EventArgs
    {
        public PopupMenuShowingEventArgs(GridMenuType menuType, GridViewMenu menu, GridHitInfo hitInfo) { MenuType = menuType; Menu = menu; HitInfo = hitInfo; }
        public GridMenuType MenuType { get; }
        public GridViewMenu Menu { get; }
        public GridHitInfo HitInfo { get; }
        public bool Allow { get; set; } = true;
    }

    public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    public enum GridColumnInfoType { Column, Indicator, BehindColumn, EmptyColumn }
    public enum GridHitTest { None, Column, ColumnButton, RowIndicator, RowCell, RowEdge, EmptyRow }

    public class GridHitInfo
    {
        public GridHitTest HitTest { get; internal set; }
        public int RowHandle { get; internal set; } = GridControl.InvalidRowHandle;
        public GridColumn Column { get; internal set; }
        public bool InRow => RowHandle >= 0;
        public bool InRowCell => InRow && Column != null;
        public bool InColumn => HitTest == GridHitTest.Column;
    }

    public class GridColumnsInfo : List<GridColumnInfoArgs>
    {
        public GridColumnInfoArgs this[GridColumn column] => Find(a => a.Column == column);
    }

    public class GridViewInfo
    {
        internal DataGridView Grid;
        public GridColumnsInfo ColumnsInfo { get; } = new GridColumnsInfo();
        // A shown row's bounds on the grid; none for a handle that isn't a row.
        public GridRowInfo GetGridRowInfo(int rowHandle) => Grid != null && rowHandle >= 0 && rowHandle < Grid.RowCount ? new GridRowInfo { Bounds = Grid.GetRowDisplayRectangle(rowHandle, false) } : null;
    }

    public class GridRowInfo
    {
        public Rectangle Bounds { get; internal set; }
    }
}

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    public class BandedGridColumn : GridColumn { }

    public class GridBand : Component
    {
        public string Caption { get; set; }
        public string Name { get; set; }
        public Collection<BandedGridColumn> Columns { get; } = new Collection<BandedGridColumn>();
    }

    public class GridBandCollection : Collection<GridBand>
    {
        public void AddRange(GridBand[] bands) { foreach (var b in bands) Add(b); }
    }

    public class BandedGridView : Grid.GridView
    {
        /// <summary>
        /// Bands are kept in the collection but take no part in layout. No band headers are drawn,
        /// and columns are shown as in a plain GridView, unlike DevExpress.
        /// </summary>
        public GridBandCollection Bands { get; } = new GridBandCollection();
    }
}

namespace DevExpress.XtraGrid.Views.Layout
{
    /// <summary>
    /// Shows its rows as a plain grid, not as the cards a DevExpress LayoutView draws.
    /// </summary>
    public class LayoutView : Grid.GridView { }
}
