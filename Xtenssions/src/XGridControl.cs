using System;
using System.Linq;
using System.Data;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Layout;

using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using Xtenssions;

/// <summary>
/// Extension helpers for grids: row ID lookup, navigator buttons and header renaming.
/// </summary>
public static class XGridControl
{
    /// <summary>
    /// Returns the value in the first column for the active row in a 
    /// given ColumnView, converted to an integer
    /// </summary>
    /// <param name="gv">The Extended ColumnView (GridView, BandedGridView, etc)</param>
    /// <returns>Value from First column based on Focused Row, -1 if no valid row</returns>
    public static int xCurrentId(this ColumnView gv)
    {
        // This is null when nothing is focused or when the focused row has no DataRow behind it,
        // such as a group row or a source that is not a DataTable.
        if (gv.GetFocusedDataRow() != null)
        {
            // Reads column 0 of the DataRow, not the first visible grid column. A DBNull or
            // non-numeric value makes Convert throw.
            return Convert.ToInt32(gv.GetFocusedDataRow()[0]);
        }
        else
        {
            // -1 is the "no row" result, so callers cannot tell it apart from a real ID of -1.
            return -1;
        }
    }

    /// <summary>
    /// Returns the value in the first column for the active row in the 
    /// main view of a given XGrid Control, converted to an integer
    /// </summary>
    /// <param name="gc">The Extended GridControl</param>
    /// <returns>Value from First column based on Focused Row, -1 if no valid row</returns>
    public static int xCurrentId(this GridControl gc)
    {
        // MainView must be a ColumnView, or the cast throws.
        return xCurrentId((ColumnView)gc.MainView);
    }

    /// <summary>
    /// Sets whether to show edit buttons on the grid or not.
    /// </summary>
    /// <param name="GridControl">The grid to set the edit buttons on.</param>
    /// <param name="HasEditButtons">Set the edit buttons to show or not.</param>
    public static void xHasEditButtons(this GridControl GridControl, bool HasEditButtons = false)
    {
        // BeginUpdate/EndUpdate batch the visibility changes into a single repaint.
        GridControl.BeginUpdate();
        // The navigator is always switched on, even when the edit buttons are hidden.
        GridControl.UseEmbeddedNavigator = true;
        // Record counter text, for example "3 / 10" on the third of ten rows.
        GridControl.EmbeddedNavigator.TextStringFormat = "{0} / {1}";

        GridControl.EmbeddedNavigator.Buttons.Append.Visible = HasEditButtons;
        GridControl.EmbeddedNavigator.Buttons.Remove.Visible = HasEditButtons;
        GridControl.EmbeddedNavigator.Buttons.CancelEdit.Visible = HasEditButtons;
        GridControl.EmbeddedNavigator.Buttons.Edit.Visible = HasEditButtons;
        GridControl.EmbeddedNavigator.Buttons.EndEdit.Visible = HasEditButtons;
        GridControl.EndUpdate();
    }

    /// <summary>
    /// Sets the whether record navigation buttons are visible on a control
    /// </summary>
    /// <param name="DataNavigator">The navigator to set</param>
    /// <param name="HasNavButtons">Show or not</param>
    public static void xHasNavButtons(this DataNavigator DataNavigator, bool HasNavButtons=false)
    {
        DataNavigator.TextStringFormat = "{0} / {1}";

        DataNavigator.Buttons.First.Visible = HasNavButtons;
        DataNavigator.Buttons.PrevPage.Visible = HasNavButtons;
        DataNavigator.Buttons.Prev.Visible = HasNavButtons;
        DataNavigator.Buttons.Next.Visible = HasNavButtons;
        DataNavigator.Buttons.NextPage.Visible = HasNavButtons;
        DataNavigator.Buttons.Last.Visible = HasNavButtons;
    }

    /// <summary>
    /// Finds a NavigatorCustomButton on the EmbeddedNavigator for a given grid via its tag
    /// </summary>
    /// <param name="GridControl">The grid the navigator belongs to</param>
    /// <param name="Tag">The tag object the button has, typically an integer (but not required).</param>
    /// <returns>The found navigator button, or, if no matching tag, null.</returns>
    public static NavigatorCustomButton xLocateNavigatorButtonByTag(this GridControl GridControl, object Tag)
    {
        // object.Equals handles null tags and compares boxed values by value, so a tag of 5
        // matches a button tagged 5. The first match wins.
        return GridControl.EmbeddedNavigator.Buttons.CustomButtons.Cast<NavigatorCustomButton>().Where(q => object.Equals(q.Tag, Tag)).FirstOrDefault();
    }

    /// <summary>
    /// Allows Renaming the column header during runtime
    /// </summary>
    public static XGridColumnRenamer xColumnRenamer(this GridView gv, bool Enabled=true)
    {
        // Each call builds a new renamer, so calling twice on one view adds two menu items.
        return new XGridColumnRenamer(gv,Enabled);
    }

    
}
