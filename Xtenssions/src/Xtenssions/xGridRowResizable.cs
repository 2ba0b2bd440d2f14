/*
 * Lets the user drag a row's edge to give that row its own height. MouseDown on a row edge records
 * the start Y and the row handle. MouseUp turns the drag distance into a new height stored in
 * rowsSizes, and CalcRowHeight reads those heights back, falling back to defaultRowHeight.
 * Activated attaches or detaches the three handlers together with the view's AllowRowSizing
 * option.
 */
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using System;
using System.Collections;

namespace Xtenssions
{
    public class xGridRowResizable
    {
        public GridView View;
        /// <summary>
        /// Heights are keyed by each row's DataRow rather than its handle, so a height stays with
        /// its record when handles shift after sorting or filtering.
        /// </summary>
        public Hashtable rowsSizes;
        public int defaultRowHeight = -1;
        public int resizeStartPos;
        /// <summary>
        /// A value of -1 means no drag is in progress; MouseUp acts only when a handle of zero or
        /// more was recorded.
        /// </summary>
        public int resizingRowHandle = -1;
        private bool _Activated = false;
        public bool Activated
        {
            get
            {
                return _Activated;
            }
            set
            {
                if (_Activated != value)
                {
                    _Activated = value;
                    if (value)
                    {
                        View.CalcRowHeight += new RowHeightEventHandler(View_CalcRowHeight);
                        View.MouseDown += new System.Windows.Forms.MouseEventHandler(View_MouseDown);
                        View.MouseUp += new System.Windows.Forms.MouseEventHandler(View_MouseUp);
                    }
                    else
                    {
                        View.CalcRowHeight -= new RowHeightEventHandler(View_CalcRowHeight);
                        View.MouseDown -= new System.Windows.Forms.MouseEventHandler(View_MouseDown);
                        View.MouseUp -= new System.Windows.Forms.MouseEventHandler(View_MouseUp);
                    }
                    View.OptionsCustomization.AllowRowSizing = value;
                }
            }
        }
        public xGridRowResizable(GridView gv, bool Activate = true)
        {
            rowsSizes = new Hashtable();
            View = gv;
            Activated = Activate;
        }

        void View_CalcRowHeight(object sender, RowHeightEventArgs e)
        {
            object rowSize = rowsSizes[View.GetDataRow(e.RowHandle)];
            if (rowSize != null) e.RowHeight = Convert.ToInt32(rowSize); else e.RowHeight = defaultRowHeight;
        }

        void View_MouseDown(object sender, System.Windows.Forms.MouseEventArgs e)
        {
            GridHitInfo hitInfo = View.CalcHitInfo(e.X, e.Y);
            if (hitInfo.HitTest == GridHitTest.RowEdge)
            {
                resizeStartPos = e.Y;
                resizingRowHandle = hitInfo.RowHandle;
            }
        }

        void View_MouseUp(object sender, System.Windows.Forms.MouseEventArgs e)
        {
            if (resizingRowHandle >= 0)
            {
                // resizeStartPos is reused to hold the drag distance: pressing at Y=100 and
                // releasing at Y=112 gives 12.
                resizeStartPos = e.Y - resizeStartPos;
                object rowSize = rowsSizes[View.GetDataRow(resizingRowHandle)];
                int newHeight;
                // The new height starts from the stored height if there is one, otherwise from the
                // row's current on-screen bounds, or from defaultRowHeight when the row has no
                // layout info.
                if (rowSize != null) newHeight = Convert.ToInt32(rowSize);
                else
                {
                    // Start from the row's current on-screen height.
                    GridViewInfo viewInfo = View.GetViewInfo() as GridViewInfo;
                    GridRowInfo rowInfo = viewInfo != null ? viewInfo.GetGridRowInfo(resizingRowHandle) : null;
                    newHeight = rowInfo != null ? rowInfo.Bounds.Height : defaultRowHeight;
                }
                newHeight += resizeStartPos;
                // Heights below defaultRowHeight are raised to it: a row stored at 20 and dragged
                // up by 30 gives -10, which becomes defaultRowHeight.
                if (newHeight < defaultRowHeight) newHeight = defaultRowHeight;
                rowsSizes[View.GetDataRow(resizingRowHandle)] = newHeight;
                // Clearing the handle ends the drag, so a later MouseUp without a fresh edge press
                // changes nothing.
                resizingRowHandle = -1;
            }
        }
    }
}
