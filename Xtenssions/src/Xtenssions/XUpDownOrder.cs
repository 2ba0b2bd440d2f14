/*
 * Lets the user reorder a GridView's rows by changing an integer order field, with the grid sorted
 * ascending on that field. Up and down arrows are added to the grid's embedded navigator, and
 * optional SimpleButtons can be attached. Both kinds of button lead to OrderRows, which shifts the
 * focused row and its neighbour by one in opposite directions. Each focus change stores the order
 * values of the previous and current rows. It also enables or disables the buttons at the grid's
 * edges. HasMoved reports each move.
 */
using DevExpress.Utils;
using DevExpress.XtraBars;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using System;
using System.Collections.Generic;
using System.Data;
using Xtenssions;
using System.Windows.Forms;

public static class XUpDownOrder {
    /// <summary>
    /// Extension entry point; the image indexes default to 15 and 16 and are passed to the
    /// navigator buttons unchanged.
    /// </summary>
    public static XUpDownRowOrder xUpDownOrder(this GridView gv, string order_fld, int UpButtonImageIndex = 15, int DownButtonImageIndex = 16) {
        return new XUpDownRowOrder(gv, order_fld, UpButtonImageIndex, DownButtonImageIndex);
    }
}

namespace Xtenssions {
    public class XUpDownRowOrder {
        /// <summary>
        /// Receives the direction, the focused row's new order value, and the old/new pair recorded
        /// at the last focus change.
        /// </summary>
        public delegate void HasMovedEventHandler(MoveType mt, int val, OldNewValueStruc onv);
        public event HasMovedEventHandler HasMoved;
        public enum MoveType { Up, Down }
        private SimpleButton _btn_up;
        private SimpleButton _btn_down;
        private GridView _GridView;
        public GridView GridView { get { return _GridView; } }
        private string _order_fld;

        public NavigatorCustomButton ButtonUp {
            get {
                return _GridView.GridControl.xLocateNavigatorButtonByTag("up");
            }
        }
        public NavigatorCustomButton ButtonDown {
            get {
                return _GridView.GridControl.xLocateNavigatorButtonByTag("down");
            }
        }
        private OldNewValueStruc _OldNewValue;
        public struct OldNewValueStruc{
            public int OldValue;       public int NewValue;
        }
        public OldNewValueStruc OldNewValue {get{ return _OldNewValue;}
            set { _OldNewValue = value; }
        }

        public XUpDownRowOrder(GridView gv, string order_fld, int UpButtonImageIndex = 15, int DownButtonImageIndex = 16) {
            _GridView = gv; _order_fld = order_fld;
            // Sorting only by the order field keeps visual neighbours equal to order neighbours,
            // which OrderRows depends on.
            GridColumn gc_order = _GridView.Columns[_order_fld];
            _GridView.SortInfo.ClearAndAddRange(new GridColumnSortInfo[]{new GridColumnSortInfo(gc_order, 
                DevExpress.Data.ColumnSortOrder.Ascending)},0);
            _GridView.GridControl.EmbeddedNavigator.CustomButtons.AddRange(
                new NavigatorCustomButton[]{
                    new NavigatorCustomButton(0, UpButtonImageIndex,false,true,string.Empty,"up"),
                new NavigatorCustomButton(1, DownButtonImageIndex,false,true,string.Empty,"down")});
            // Sorting stays possible only on the order field, and grouping and filtering are
            // turned off on every column, so row handles stay adjacent in order.
            foreach (GridColumn gc in _GridView.Columns) {
                if (gc.FieldName != _order_fld) {
                    gc.OptionsColumn.AllowSort = DefaultBoolean.False;
                }
                gc.OptionsColumn.AllowGroup = DefaultBoolean.False;
                gc.OptionsFilter.AllowFilter = false;
            }
            _GridView.GridControl.EmbeddedNavigator.ButtonClick += new NavigatorButtonClickEventHandler(gv_EmbeddedNavigator_ButtonClick);
            gv.FocusedRowChanged += new FocusedRowChangedEventHandler(gv_FocusedRowChanged);
            // With an empty grid no focus change is raised, so the handler is called directly and
            // both flags come out false.
            if (_GridView.RowCount == 0) { gv_FocusedRowChanged(_GridView,new FocusedRowChangedEventArgs(-1, -1)); }
        }
        public void AffectSimpleButtons(SimpleButton btn_up, SimpleButton btn_down) {
            // The MoveType stored in Tag is what _ButtonClick casts back to choose the direction;
            // the call after this syncs the new buttons' enabled state.
            btn_up.Tag = XUpDownRowOrder.MoveType.Up; btn_down.Tag = XUpDownRowOrder.MoveType.Down;
            btn_up.Click += new EventHandler(_ButtonClick); btn_down.Click += new EventHandler(_ButtonClick);
            this._btn_up = btn_up; this._btn_down = btn_down;
            gv_FocusedRowChanged(_GridView, new FocusedRowChangedEventArgs(_OldNewValue.OldValue, _OldNewValue.NewValue));
        }
        private void _ButtonClick(object sender, EventArgs e) {
            OrderRows( (MoveType)((SimpleButton)sender).Tag);
        }
        private void gv_EmbeddedNavigator_ButtonClick(object sender, NavigatorButtonClickEventArgs e) {
            if (e.Button.ButtonType == NavigatorButtonType.Custom) {
                int focusedRowHandle = _GridView.FocusedRowHandle;
                switch (e.Button.Tag.ToString()) {
                    case "up": OrderRows(XUpDownRowOrder.MoveType.Up); break;
                    case "down": OrderRows(XUpDownRowOrder.MoveType.Down); break;
                }
            }
        }
        private void gv_FocusedRowChanged(object sender, FocusedRowChangedEventArgs e) {
            DataRow prevRow = _GridView.GetDataRow(e.PrevFocusedRowHandle), currRow = _GridView.GetDataRow(e.FocusedRowHandle);
            // Order values are recorded only when both handles resolve to data rows.
            if (prevRow!= null && currRow != null) {
                _OldNewValue = new OldNewValueStruc(){
                    OldValue = Convert.ToInt32(prevRow[_order_fld]), NewValue = Convert.ToInt32(currRow[_order_fld])
                };
            }
            // Up is disabled on the first row, down on the last, and both when the grid is empty.
            bool b1 = !_GridView.IsFirstRow && _GridView.RowCount != 0, b2 = !_GridView.IsLastRow && _GridView.RowCount != 0;
            ButtonUp.Enabled = b1; ButtonDown.Enabled = b2;
            if (_btn_up != null) {
                _btn_up.Enabled = b1; _btn_down.Enabled = b2;
            }
        }
        public void ReOrder() {
            if (_GridView.RowCount > 0) {
                DataRow dr = _GridView.GetFocusedDataRow();
                DataTable dt = dr.Table;
                // Rows valued at or above the focused row's value drop by one, except rows valued
                // 1. For example, values 1 to 5 with 3 focused become 1, 2, 2, 3, 4.
                int ValueToInvest = dr.Field<int>(_order_fld);

                for (int i = 0; i <= dt.Rows.Count - 1; i++) {
                    if (dt.Rows[i].Field<int>(_order_fld) >= ValueToInvest && dt.Rows[i].Field<int>(_order_fld) != 1) {
                        dt.Rows[i][_order_fld] = Convert.ToInt32(dt.Rows[i][_order_fld]) - 1;
                    }
                }
            }
        }
        public int OrderRows(MoveType mt) {
            bool bln = mt == MoveType.Up;
            int focusedRowHandle = _GridView.FocusedRowHandle;
            int UpOrDown = 0;
            int UpOrDown2 = 0;
            if (bln) { UpOrDown = -1; } else { UpOrDown = 1; }
            // In a descending sort the visual direction is the opposite of the numeric one, so the
            // sign applied to the values flips.
            if (_GridView.Columns[_order_fld].SortOrder == DevExpress.Data.ColumnSortOrder.Descending) { bln = !bln; }
            if (bln) { UpOrDown2 = -1; } else { UpOrDown2 = 1; }
            // Worked example, ascending, up: the focused row is 3 and the row above is 2.
            // UpOrDown2 is -1, so the focused row becomes 2 and the neighbour 3, a swap when the
            // values are consecutive.
            DataRow dr1 = _GridView.GetDataRow(focusedRowHandle), dr2 = _GridView.GetDataRow(focusedRowHandle + UpOrDown);
            // Both writes sit inside one data update, so the grid re-sorts once after the two
            // values change.
            _GridView.BeginDataUpdate();
            dr1[_order_fld] = Convert.ToInt32(dr1[_order_fld]) + UpOrDown2;
            dr2[_order_fld] = Convert.ToInt32(dr2[_order_fld]) - UpOrDown2;
            _GridView.EndDataUpdate();
            HasMoved?.Invoke(mt, dr1.Field<int>(_order_fld), _OldNewValue);
            return dr1.Field<int>(_order_fld);
        }

        /// <summary>
        /// Passing true, the default, hides both navigator arrows; false shows them again.
        /// </summary>
        public void HideButtons(bool b = true) {
            ButtonDown.Visible = !b; ButtonUp.Visible = !b;
        }
    }
}
