/*
 * Adds a "Sort..." item to a grid view's popup menu once EnableSortDialog subscribes, and
 * OnFormClosing removes it again, so it can be hooked to the owning form's FormClosing event. The
 * item opens a modal form whose two-column DataGridView holds one row per grid column, each row
 * keeping its GridColumn in Tag. On OK, the view's sort is rebuilt from those rows top to bottom,
 * so a row's position becomes its sort rank.
 */
using DevExpress.Data;
using DevExpress.Utils.Menu;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using System;
using System.Linq;
using System.Windows.Forms;

namespace Xtenssions
{
    /// <summary>
    /// Adds "Sort..." to a grid view's column header menu: a dialog lists the columns, sorted ones
    /// first in their sort order, each with its order; Up moves the selected column one rank up,
    /// and OK sorts the view by the columns given an order, in the listed ranks.
    /// </summary>
    public class xSortDialogProvider
    {
        readonly GridView _View;

        public xSortDialogProvider(GridView gv)
        {
            _View = gv;
        }

        public void EnableSortDialog()
        {
            _View.PopupMenuShowing += OnShowMenu;
        }

        public void OnFormClosing(object sender, FormClosingEventArgs e)
        {
            _View.PopupMenuShowing -= OnShowMenu;
        }

        void OnShowMenu(object sender, PopupMenuShowingEventArgs e)
        {
            if (e.Menu != null) e.Menu.Items.Add(new DXMenuItem("Sort...", (s, a) => ShowSortDialog()));
        }

        void ShowSortDialog()
        {
            // Sorted columns come first in SortInfo order, then only the unsorted ones, so each
            // column appears once; SortInfo [Date, Name] plus unsorted Id gives Date, Name, Id.
            var cols = _View.SortInfo.Select(q => q.Column).Concat(_View.Columns.Where(c => c.SortOrder == ColumnSortOrder.None)).ToList();
            var grid = new DataGridView { Dock = DockStyle.Fill, AllowUserToAddRows = false, RowHeadersVisible = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect };
            grid.Columns.Add(new DataGridViewTextBoxColumn { HeaderText = "Column", ReadOnly = true });
            // The combo offers the enum names, so each cell value parses back with Enum.Parse on
            // OK.
            grid.Columns.Add(new DataGridViewComboBoxColumn { HeaderText = "Order", DataSource = Enum.GetNames(typeof(ColumnSortOrder)) });
            foreach (var c in cols) grid.Rows[grid.Rows.Add(c.GetCaption(), c.SortOrder.ToString())].Tag = c;
            var up = new Button { Text = "Up", Dock = DockStyle.Bottom };
            up.Click += (s, a) =>
            {
                var r = grid.CurrentRow;
                // With no current row, or the first row selected, Up does nothing.
                if (r == null || r.Index == 0) return;
                int i = r.Index - 1;
                // Removing the row and inserting it one index higher swaps it with the row above,
                // and it keeps its Tag.
                grid.Rows.Remove(r);
                grid.Rows.Insert(i, r);
                grid.CurrentCell = r.Cells[0];
            };
            var ok = new Button { Text = "OK", Dock = DockStyle.Bottom, DialogResult = DialogResult.OK };
            using (var f = new Form { Text = "Sort", AcceptButton = ok, StartPosition = FormStartPosition.CenterParent })
            {
                f.Controls.AddRange(new Control[] { grid, up, ok });
                if (f.ShowDialog(_View.GridControl.FindForm()) != DialogResult.OK) return;
                // EndEdit commits an order choice still being edited before the cells are read.
                grid.EndEdit();
                // The old sort is cleared first; rows left at None are dropped, so they end
                // unsorted.
                _View.SortInfo.Clear();
                _View.SortInfo.AddRange(grid.Rows.Cast<DataGridViewRow>()
                    .Select(r => new GridColumnSortInfo((GridColumn)r.Tag, (ColumnSortOrder)Enum.Parse(typeof(ColumnSortOrder), Convert.ToString(r.Cells[1].Value))))
                    .Where(q => q.SortOrder != ColumnSortOrder.None).ToArray());
            }
        }
    }
}
