/*
 * Adds extension methods for DevExpress grid columns and views: filter and summary setup, checks
 * on unbound-column expressions, an expression-editor wrapper and a colour-swatch column.
 * xHasValidExpression builds on xGetExpressionColumns, and xRemoveInvalidUnboundColumn builds on
 * xHasValidExpression, so a column counts as valid only when every bracketed name in its
 * expression is an existing column of the same view and the expression parses. The helper classes
 * each hook view events in their constructor and keep the column or field name they serve.
 */
using System;
using System.Collections.Generic;
using DevExpress.Data;
using DevExpress.Data.Filtering;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.DXErrorProvider;
using DevExpress.XtraEditors.Design;
using DevExpress.XtraEditors.Drawing;
using DevExpress.XtraEditors.ViewInfo;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Drawing;
using DevExpress.XtraGrid.Menu;
using DevExpress.XtraGrid.Registrator;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.BandedGrid;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using DevExpress.XtraGrid.Views.Layout;
using DevExpress.XtraGrid.Views.Printing;
using DevExpress.XtraPrinting;
using DevExpress.XtraTreeList;
using DevExpress.XtraEditors.Repository;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Drawing2D;
using Xtenssions;

public static class XGridColumn
{
    public static ColumnFilterInfo xSetFilter(this GridColumn col, string FilterString)
    {
        // An empty string clears the filter by assigning a fresh filter info; any other text
        // becomes a custom filter.
        if (FilterString.Length == 0)
            col.FilterInfo = new ColumnFilterInfo();
        else
            col.FilterInfo = new ColumnFilterInfo(ColumnFilterType.Custom, FilterString);

        return col.FilterInfo;
    }
    public static GridSummaryItem xSetSummary(this GridColumn col, SummaryItemType SummaryType, string DisplayString = "")
    {
        // The returned item is the one built here, not the column's own SummaryItem object.
        GridSummaryItem g = new GridSummaryItem(SummaryType, col.FieldName, DisplayString);
        col.SummaryItem.Assign(g);
        return g;
    }
    public static List<string> xGetExpressionColumns(this DevExpress.XtraGrid.Columns.GridColumn col)
    {
        // Bound columns and columns with no expression reference nothing, so they yield an empty
        // list.
        if (
        col.UnboundType == DevExpress.Data.UnboundColumnType.Bound ||
        col.UnboundExpression.Length == 0)
            return new List<string>();

        // Matches the text between an opening and a closing bracket; for "[Qty] * [Price]" this
        // yields "Qty" and "Price" after the bracket is stripped.
        var r = new Regex("(?<=\\[)[^\\[\\]]+]");
        var matches = r.Matches(col.UnboundExpression);

        var q = new List<string>();
        // Duplicates are kept: "[A] + [A]" yields "A" twice.
        foreach (Match m in matches)
        {
            q.Add(m.Value.Replace("]", ""));
        }

        return q;
    }

    //Currently unbound expression doesn't work unless all unbound columns are
    //creaed well in advance. So this is a work around.
    public static bool xHasValidExpression(this DevExpress.XtraGrid.Columns.GridColumn col)
    {
        // A referenced name is accepted only if the view's Columns indexer finds a column for it.
        if (!col.xGetExpressionColumns().All(q => !(col.View.Columns[q] == null)))
            return false;
        try
        {
            // Parsing is used only as a check; any exception means the expression is invalid.
            CriteriaOperator.Parse(col.UnboundExpression, null);
        }
        catch
        {
            return false;
        }
        return true;
    }

    public static void xRemoveInvalidUnboundColumn(this ColumnView g)
    {
        // The list is built before the loop, so removing columns does not change the sequence
        // being iterated.
        var lst = g.Columns.Cast<GridColumn>().Where(q => q.UnboundType != DevExpress.Data.UnboundColumnType.Bound).ToList();

        foreach (GridColumn c in lst)
        {
            if (c.xHasValidExpression() == false)
            {
                g.Columns.Remove(c);
                c.Dispose();
            }
        }
    }

    public static xSortDialogProvider xSortConfig(this GridView g)
    {
        xSortDialogProvider q = new xSortDialogProvider(g);
        q.EnableSortDialog();
        // The grid must already sit on a form; otherwise FindForm returns null and this line
        // throws.
        g.GridControl.FindForm().FormClosing += q.OnFormClosing;
        return q;
    }
    public static xGridHotTrack xRowHotTrack(this GridView g, bool Activate = true)
    {
        return new xGridHotTrack(g, Activate);
    }
    public static xGridViewBookmarks xBookmarks(this GridView g, string keyFieldName = "", string[] captionFields = null, string captionFormat = "")
    {
        return new xGridViewBookmarks(g, keyFieldName, captionFields, captionFormat);
    }

    public static xGridRowResizable xGridRowResizable(this GridView g, bool Activate = true)
    {
        return new xGridRowResizable(g, Activate);
    }

    public class ColumnExpressionEditorClass
    {
        public bool HasChanged
        {
            get
            {
                return _HasChanged;
            }
        }

        private bool _HasChanged = false;

        public string Expression
        {
            get
            {
                return _col.UnboundExpression;
            }
        }

        private UnboundColumnExpressionEditorForm _ExpForm;
        private GridColumn _col;
        public ColumnExpressionEditorClass(GridColumn col)
        {
            _col = col;
        }
        /// <summary>
        /// Runs when the view has built its editor form: it stops the view from showing the form,
        /// shows it modally here instead, and writes the result back only on OK. HasChanged is true
        /// only when the new text differs from the old, so an unchanged OK leaves it false.
        /// </summary>
        public void UnboundExpressionEditorCreated(object sender, DevExpress.XtraGrid.Views.Base.UnboundExpressionEditorEventArgs e)
        {
            _ExpForm = (UnboundColumnExpressionEditorForm)e.ExpressionEditorForm;
            e.ShowExpressionEditor = false;
            string o = _col.UnboundExpression;

            if (_ExpForm.ShowDialog() == DialogResult.OK)
            {
                _col.UnboundExpression = _ExpForm.Expression;
                _HasChanged = !(_col.UnboundExpression == o);
            }

            // Unsubscribing makes the handler act once, so later editor openings on this view are
            // not intercepted.
            _col.View.UnboundExpressionEditorCreated -= UnboundExpressionEditorCreated;
        }
    }

    public static ColumnExpressionEditorClass xEditExpression(this GridColumn col)
    {
       var x = new ColumnExpressionEditorClass(col);
        // The handler must be attached before the editor is requested, because the view raises the
        // event while showing it.
        col.View.UnboundExpressionEditorCreated+= x.UnboundExpressionEditorCreated;
        col.View.ShowUnboundExpressionEditor(col);
        return x;
    }

    /// <summary>
    /// Turns a column into a fixed 25-pixel colour swatch: cells are painted with the integer
    /// colour value and their text is blanked. The handlers are attached to the whole view, so each
    /// one checks the field name and leaves other columns alone.
    /// </summary>
    public class xColorColumnClass
    {
        private string _fn;
        private GridView _gv;

        public xColorColumnClass(GridColumn col)
        {
            _fn = col.FieldName;
            _gv = (GridView)col.View;
            _gv.CustomDrawCell += CustomDrawCell;
            _gv.CustomColumnDisplayText += CustomColumnDisplayText;
            col.OptionsColumn.ShowCaption = false;
            col.OptionsColumn.AllowEdit = false;
            col.OptionsColumn.AllowSort = DefaultBoolean.False;
            col.OptionsFilter.AllowAutoFilter = false;
            col.OptionsFilter.AllowFilter = false;
            col.Width = 25;
            col.OptionsColumn.FixedWidth = true;
        }
        public void CustomDrawCell(object sender, DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs e)
        {
            // Null and DBNull cells keep their default appearance; other values must convert to an
            // integer ARGB colour.
            if (e.Column.FieldName == _fn && e.CellValue != null && !e.CellValue.Equals(DBNull.Value))
            {
                // The integer is read as ARGB, so -65536 (0xFFFF0000) gives opaque red; back and
                // fore colours match so nothing but the colour shows.
                int val = Convert.ToInt32(e.CellValue);
                e.Appearance.BackColor = Color.FromArgb(val);
                e.Appearance.ForeColor = Color.FromArgb(val);
            }
        }
        public void CustomColumnDisplayText(object sender, CustomColumnDisplayTextEventArgs e)
        {
            if (e.Column.FieldName == _fn)
            {
                e.DisplayText = "";
            }
        }
    }

    public static xColorColumnClass xColorColumn(this GridColumn col)
    {
        return new xColorColumnClass(col);
    }
}
