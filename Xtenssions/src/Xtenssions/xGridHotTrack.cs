/*
 * Highlights the grid row under the mouse pointer by painting its cells with HotTrackColor.
 * MouseMove hit-tests the pointer and stores the row handle in HotTrackRow, and leaving the grid
 * stores int.MinValue. Each change refreshes the old and new rows, and RowCellStyle then recolours
 * only the cells whose handle matches. Activated attaches or detaches all three handlers together.
 */
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using System;
using System.Drawing;

namespace Xtenssions
{
    public class xGridHotTrack
    {
        public GridView View;
        public GridControl Grid;
        public int hotTrackRow = int.MinValue;
        private bool _Activated = false;
        public bool Activated
        {
            get
            {
                return _Activated;
            }
            set 
            {
                // Handlers change only when the state flips, so setting the same value twice never
                // attaches them twice.
                if (_Activated != value)
                {
                    _Activated = value;
                    if (value)
                    {
                        Grid.MouseLeave += new EventHandler(Grid_MouseLeave);
                        View.RowCellStyle += new RowCellStyleEventHandler(View_RowCellStyle);
                        View.MouseMove += new System.Windows.Forms.MouseEventHandler(View_MouseMove);
                    }
                    else
                    {
                        Grid.MouseLeave -= new EventHandler(Grid_MouseLeave);
                        View.RowCellStyle -= new RowCellStyleEventHandler(View_RowCellStyle);
                        View.MouseMove -= new System.Windows.Forms.MouseEventHandler(View_MouseMove);
                    }
                }
            }
        }

        public Color HotTrackColor = Color.PaleGoldenrod;

        public xGridHotTrack(GridView gv, bool Activate = true)
        {
            View = gv;
            Grid = gv.GridControl;
            Activated = Activate;
        }

        public int HotTrackRow
        {
            get
            {
                return hotTrackRow;
            }
            set
            {
                if (hotTrackRow != value)
                {
                    int prevHotTrackRow = hotTrackRow;
                    hotTrackRow = value;
                    if (View.ActiveEditor != null) View.PostEditor();   //close any active editor to prevent it from interferring with the visual effect
                    // Both rows are repainted: the previous one loses its highlight and the new
                    // one gains it through RowCellStyle.
                    View.RefreshRow(prevHotTrackRow);
                    View.RefreshRow(hotTrackRow);
                }
            }
        }

        void View_MouseMove(object sender, System.Windows.Forms.MouseEventArgs e)
        {
            GridView gv = sender as GridView;
            GridHitInfo hi = gv.CalcHitInfo(new Point(e.X, e.Y));

            // Only a pointer inside a row cell and not on a row's edge keeps a row highlighted;
            // anywhere else clears the highlight.
            if (hi.InRowCell & hi.HitTest != GridHitTest.RowEdge)
                HotTrackRow = hi.RowHandle;
            else
                HotTrackRow = int.MinValue;
        }

        void Grid_MouseLeave(object sender, EventArgs e)
        {
            HotTrackRow = int.MinValue;
        }

        void View_RowCellStyle(object sender, RowCellStyleEventArgs e)
        {
            // Only the BackColor of the matching row is set; other rows keep the appearance the
            // view gives them.
            if (e.RowHandle == HotTrackRow) e.Appearance.BackColor = HotTrackColor;
        }
    }
}
