// Stand-in for DevExpress.XtraGrid: the GridControl (a DataGridView that its main view fills,
// with an embedded navigator and a footer of summaries), grid columns and their options, sort and
// filter settings, summaries, the column menu (sorting, and the expression of an unbound column that
// shows its expression menu), and the registration and printing namespaces Xtenssions
// names. The grid is printable: the printing part reads the rows its DataGridView shows.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.Utils.Menu;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public enum ColumnGroupInterval { Default, Value, Date, DateMonth, DateYear, DateRange, Alphabetical, DisplayText }
    public enum ColumnSortMode { Default, Value, DisplayText, Custom }

    public partial class GridControl : Control, ISupportInitialize, XtraPrinting.IPrintable
    {
        public const int InvalidRowHandle = int.MinValue;
        BaseView mainView;
        object dataSource;
        string dataMember = "";
        bool useNavigator;
        BindingContext ownContext;
        internal int Locks;
        internal readonly DataGridView Grid = new DataGridView
        {
            Dock = DockStyle.Fill, VirtualMode = true, ReadOnly = true, AllowUserToAddRows = false, AllowUserToDeleteRows = false,
            AllowUserToResizeRows = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect, MultiSelect = false,
            RowHeadersWidth = 24, BackgroundColor = SystemColors.Window,
        };
        internal readonly Label Footer = new Label { Dock = DockStyle.Bottom, Height = 20, Visible = false, TextAlign = ContentAlignment.MiddleLeft };

        public GridControl()
        {
            Controls.Add(Grid);
            Controls.Add(Footer);
            Controls.Add(EmbeddedNavigator);
            EmbeddedNavigator.Owner = this;
            EmbeddedNavigator.Visible = false;
            Size = new Size(400, 200);
            mainView = new Registrator.GridInfoRegistrator().CreateView(this);
            Grid.CellValueNeeded += (s, e) => View?.CellValueNeeded(e);
            Grid.CellFormatting += (s, e) => View?.CellFormatting(e);
            Grid.CellPainting += (s, e) => View?.CellPainting(e);
            Grid.Paint += (s, e) => View?.CatchUp();
            Grid.CellMouseClick += (s, e) => { if (e.RowIndex >= 0) View?.CellMouseClick(e); };
            Grid.ColumnHeaderMouseClick += (s, e) => View?.CellMouseClick(e);
            Grid.CurrentCellChanged += (s, e) => View?.CurrentCellChanged();
            Grid.DoubleClick += (s, e) => View?.RaiseDoubleClick(e);
            Grid.MouseDown += (s, e) => View?.RaiseMouse(0, e);
            Grid.MouseUp += (s, e) => View?.RaiseMouse(1, e);
            Grid.MouseMove += (s, e) => View?.RaiseMouse(2, e);
            Grid.MouseLeave += (s, e) => OnMouseLeave(e);
        }

        GridView View => mainView as GridView;
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public ControlNavigator EmbeddedNavigator { get; } = new ControlNavigator { Dock = DockStyle.Bottom };
        public bool UseEmbeddedNavigator { get => useNavigator; set { useNavigator = value; EmbeddedNavigator.Visible = value; } }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public PersistentRepository ExternalRepository { get; set; }
        public bool UseDisabledStatePainter { get; set; } = true;

        public object DataSource { get => dataSource; set { dataSource = value; Rebind(); } }
        public string DataMember { get => dataMember; set { dataMember = value ?? ""; Rebind(); } }

        public BaseView MainView
        {
            get => mainView;
            set
            {
                (mainView as ColumnView)?.Bind(null);
                mainView = value;
                if (value != null && value.GridControl != this) value.GridControl = this;
                Rebind();
            }
        }

        internal CurrencyManager Manager
        {
            get
            {
                if (dataSource == null) return null;
                if (dataSource is ICurrencyManagerProvider p) return dataMember.Length == 0 ? p.CurrencyManager : p.GetRelatedCurrencyManager(dataMember);
                return (CurrencyManager)(BindingContext ?? (ownContext ??= new BindingContext()))[dataSource, dataMember];
            }
        }

        internal void Rebind() { if (Locks == 0) (mainView as ColumnView)?.Bind(Manager); }

        protected override void OnBindingContextChanged(EventArgs e) { base.OnBindingContextChanged(e); Rebind(); }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control != Grid && e.Control != Footer && e.Control != EmbeddedNavigator) e.Control.BringToFront();
        }

        public void BeginUpdate() { Locks++; }
        public void EndUpdate() { if (--Locks <= 0) { Locks = 0; Rebind(); EmbeddedNavigator.Build(); } }
        public void BeginInit() { BeginUpdate(); }
        public void EndInit() { EndUpdate(); }

        internal void Navigate(NavigatorButtonType type)
        {
            var v = mainView as ColumnView;
            var m = Manager;
            if (v == null) return;
            int h = v.FocusedRowHandle, page = Math.Max(1, Grid.DisplayedRowCount(false));
            switch (type)
            {
                case NavigatorButtonType.First: v.FocusedRowHandle = 0; break;
                case NavigatorButtonType.PrevPage: v.FocusedRowHandle = h - page; break;
                case NavigatorButtonType.Prev: v.FocusedRowHandle = h - 1; break;
                case NavigatorButtonType.Next: v.FocusedRowHandle = h + 1; break;
                case NavigatorButtonType.NextPage: v.FocusedRowHandle = h + page; break;
                case NavigatorButtonType.Last: v.FocusedRowHandle = v.RowCount - 1; break;
                case NavigatorButtonType.Append: m?.AddNew(); break;
                case NavigatorButtonType.Remove: if (h >= 0) m?.RemoveAt(v.GetDataSourceRowIndex(h)); break;
                case NavigatorButtonType.Edit: View?.ShowEditor(); break;
                case NavigatorButtonType.EndEdit: View?.PostEditor(); m?.EndCurrentEdit(); break;
                case NavigatorButtonType.CancelEdit: View?.HideEditor(); m?.CancelCurrentEdit(); break;
            }
        }
    }

    public class ViewRepositoryCollection : Collection<BaseView>
    {
        public void AddRange(BaseView[] views) { foreach (var v in views) Add(v); }
    }

    public class GridSummaryItem
    {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        { SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat; }
        public SummaryItemType SummaryType { get; set; } = SummaryItemType.None;
        public string FieldName { get; set; } = "";
        public string DisplayFormat { get; set; } = "";
        public object SummaryValue { get; private set; }

        public void Assign(GridSummaryItem source) { SummaryType = source.SummaryType; FieldName = source.FieldName; DisplayFormat = source.DisplayFormat; }

        internal void Calculate(IEnumerable<object> values)
        {
            var v = values.Where(x => x != null && !(x is DBNull)).ToList();
            var n = SummaryType == SummaryItemType.Count ? null : v.Select(x => Convert.ToDecimal(x)).ToList();
            switch (SummaryType)
            {
                case SummaryItemType.Count: SummaryValue = v.Count; break;
                case SummaryItemType.Sum: SummaryValue = n.Sum(); break;
                case SummaryItemType.Min: SummaryValue = n.Count > 0 ? (object)n.Min() : null; break;
                case SummaryItemType.Max: SummaryValue = n.Count > 0 ? (object)n.Max() : null; break;
                case SummaryItemType.Average: SummaryValue = n.Count > 0 ? (object)n.Average() : null; break;
                default: SummaryValue = null; break;
            }
        }

        public string GetDisplayText() => string.Format(string.IsNullOrEmpty(DisplayFormat) ? "{0}" : DisplayFormat, SummaryValue);
    }

    public class GridColumnSummaryItem : GridSummaryItem { }

    public class GridColumnSummaryItemCollection : Collection<GridSummaryItem>
    {
        public void AddRange(GridSummaryItem[] items) { foreach (var i in items) Add(i); }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public enum FixedStyle { None, Left, Right }
    public enum ColumnFilterType { None, Value, Custom, AutoFilter }

    public class ColumnFilterInfo
    {
        public ColumnFilterInfo() { }
        public ColumnFilterInfo(string filterString) : this(ColumnFilterType.Custom, filterString) { }
        /// <summary>
        /// The type argument is dropped here and only the value's text becomes FilterString, while
        /// XtraGrid's ColumnFilterInfo keeps the type as its Type.
        /// </summary>
        public ColumnFilterInfo(ColumnFilterType type, object value) { FilterString = Convert.ToString(value); }
        public string FilterString { get; } = "";
    }

    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public DefaultBoolean AllowSort { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowGroup { get; set; } = DefaultBoolean.Default;
        public bool FixedWidth { get; set; }
        public bool ShowCaption { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class OptionsColumnFilter
    {
        public bool AllowFilter { get; set; } = true;
        public bool AllowAutoFilter { get; set; } = true;
    }

    public class GridColumn : Component
    {
        string caption = "", fieldName = "", unboundExpression = "";
        int visibleIndex = -1, width = 75;
        ColumnSortOrder sortOrder;
        ColumnFilterInfo filterInfo = new ColumnFilterInfo();
        RepositoryItem columnEdit;

        public ColumnView View { get; internal set; }
        public string Name { get; set; }
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get => caption; set { caption = value ?? ""; Changed(); } }
        public int Width { get => width; set { width = value; Changed(); } }
        public int MinWidth { get; set; } = 20;
        public int MaxWidth { get; set; }
        public RepositoryItem ColumnEdit { get => columnEdit; set { columnEdit = value; Changed(); } }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public UnboundColumnType UnboundType { get; set; }
        public string UnboundExpression { get => unboundExpression; set { unboundExpression = value ?? ""; View?.RefreshData(); } }
        public bool ShowUnboundExpressionMenu { get; set; }
        /// <summary>
        /// Fixed is only stored here and no column is pinned. In XtraGrid, Left or Right keeps the
        /// column at that edge while the other columns scroll horizontally.
        /// </summary>
        public FixedStyle Fixed { get; set; }
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public ColumnSortMode SortMode { get; set; }
        /// <summary>
        /// GroupIndex is only stored here, so rows are never grouped. In XtraGrid, a GroupIndex of
        /// 0 or more groups the view's rows by this column at that level.
        /// </summary>
        public int GroupIndex { get; set; } = -1;
        public ColumnGroupInterval GroupInterval { get; set; }
        public GridColumnSummaryItemCollection Summary { get; } = new GridColumnSummaryItemCollection();

        public GridColumnSummaryItem SummaryItem
        {
            get
            {
                if (Summary.Count == 0) Summary.Add(new GridColumnSummaryItem());
                return (GridColumnSummaryItem)Summary[0];
            }
        }

        public ColumnFilterInfo FilterInfo { get => filterInfo; set { filterInfo = value ?? new ColumnFilterInfo(); View?.RefreshData(); } }

        public ColumnSortOrder SortOrder
        {
            get => sortOrder;
            set { sortOrder = value; View?.SortInfo.Sync(this); }
        }
        internal void SetSortOrder(ColumnSortOrder order) { sortOrder = order; }

        public bool Visible
        {
            get => visibleIndex >= 0;
            set { if (value != Visible) { visibleIndex = value ? int.MaxValue : -1; Changed(); } }
        }

        public int VisibleIndex
        {
            get => visibleIndex < 0 ? -1 : View?.VisibleColumns.IndexOf(this) ?? visibleIndex;
            set
            {
                if (value >= 0 && View != null)
                {
                    int i = 0;
                    if (!View.Locked) foreach (var c in View.VisibleColumns) c.visibleIndex = i++;
                    foreach (var c in View.Columns) if (c != this && c.visibleIndex >= value && c.visibleIndex < int.MaxValue) c.visibleIndex++;
                }
                visibleIndex = value < 0 ? -1 : value;
                Changed();
            }
        }
        internal int Order => visibleIndex;

        public void Resize(int newWidth) { Width = newWidth; }
        public string GetCaption() => !OptionsColumn.ShowCaption ? "" : caption.Length > 0 ? caption : fieldName;
        void Changed() { View?.LayoutChanged(); }
    }

    public class GridColumnCollection : Collection<GridColumn>
    {
        readonly ColumnView view;
        public GridColumnCollection(ColumnView view) { this.view = view; }
        public GridColumn this[string fieldName] => this.FirstOrDefault(c => c.FieldName == fieldName);
        public void AddRange(GridColumn[] columns) { view.BeginUpdate(); foreach (var c in columns) Add(c); view.EndUpdate(); }
        public GridColumn AddField(string fieldName) { var c = new GridColumn { FieldName = fieldName }; Add(c); return c; }

        protected override void InsertItem(int index, GridColumn item)
        {
            item.View = view;
            base.InsertItem(index, item);
            if (item.SortOrder != ColumnSortOrder.None) view.SortInfo.Sync(item);
            view.LayoutChanged();
        }
        protected override void RemoveItem(int index)
        {
            var c = this[index];
            base.RemoveItem(index);
            view.SortInfo.Forget(c);
            c.View = null;
            view.LayoutChanged();
        }
        protected override void ClearItems()
        {
            foreach (var c in this) c.View = null;
            base.ClearItems();
            view.SortInfo.Clear();
            view.LayoutChanged();
        }
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    public class GridColumnSortInfoCollection : Collection<GridColumnSortInfo>
    {
        readonly ColumnView view;
        public GridColumnSortInfoCollection(ColumnView view) { this.view = view; }
        public void AddRange(GridColumnSortInfo[] infos) { foreach (var i in infos) Add(i); }
        /// <summary>
        /// This stub ignores groupCount and only sorts. In XtraGrid, the first groupCount entries
        /// also become the view's group columns.
        /// </summary>
        public void ClearAndAddRange(GridColumnSortInfo[] infos, int groupCount) { Clear(); AddRange(infos); }

        internal void Sync(GridColumn c)
        {
            Forget(c);
            if (c.SortOrder != ColumnSortOrder.None) base.InsertItem(Count, new GridColumnSortInfo(c, c.SortOrder));
            view.LayoutChanged();
        }
        internal void Forget(GridColumn c) { for (int i = Count - 1; i >= 0; i--) if (this[i].Column == c) base.RemoveItem(i); }

        protected override void InsertItem(int index, GridColumnSortInfo item) { item.Column.SetSortOrder(item.SortOrder); Sync(item.Column); }
        protected override void ClearItems()
        {
            foreach (var i in this) i.Column.SetSortOrder(ColumnSortOrder.None);
            base.ClearItems();
            view.LayoutChanged();
        }
    }
}

namespace DevExpress.XtraGrid.Menu
{
    public class GridViewMenu : DXPopupMenu
    {
        public GridViewMenu(GridView view) { View = view; }
        public GridView View { get; }
    }

    /// <summary>
    /// This stub's menu offers only the three sorting items and, when asked, the expression editor.
    /// XtraGrid's column menu also has grouping, column chooser and best-fit items.
    /// </summary>
    public class GridViewColumnMenu : GridViewMenu
    {
        public GridViewColumnMenu(GridView view, GridColumn column) : base(view)
        {
            Column = column;
            if (column.OptionsColumn.AllowSort != DefaultBoolean.False)
            {
                Items.Add(new DXMenuItem("Sort Ascending", (s, e) => Sort(ColumnSortOrder.Ascending)));
                Items.Add(new DXMenuItem("Sort Descending", (s, e) => Sort(ColumnSortOrder.Descending)));
                Items.Add(new DXMenuItem("Clear Sorting", (s, e) => Sort(ColumnSortOrder.None)));
            }
            if (column.ShowUnboundExpressionMenu) Items.Add(new DXMenuItem("Expression Editor...", (s, e) => View.ShowUnboundExpressionEditor(column)));
        }
        public GridColumn Column { get; }
        void Sort(ColumnSortOrder order) { View.SortInfo.Clear(); Column.SortOrder = order; }
    }
}

namespace DevExpress.XtraGrid.Drawing
{
    public class GridColumnInfoArgs : StyleObjectInfoArgs
    {
        public GridColumn Column { get; set; }
        public Rectangle CaptionRect { get; set; }
        public Views.Grid.ViewInfo.GridColumnInfoType Type { get; set; }
    }
}

namespace DevExpress.XtraGrid.Registrator
{
    public class GridInfoRegistrator
    {
        public virtual BaseView CreateView(GridControl grid) => new GridView { GridControl = grid };
    }
}

namespace DevExpress.XtraGrid.Views.Printing
{
    // Xtenssions imports this namespace; a grid prints through the DataGridView it holds (XtraPrinting).
    public class GridViewPrintInfo { }
}
