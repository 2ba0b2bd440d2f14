/*
 * Lets the user rename a grid column's header at runtime through the view's right-click menu.
 * Opening the menu over a column stores that column in _Column and adds a "Rename Column" item.
 * Choosing the item lays a borderless ButtonEdit over the header caption, prefilled and fully
 * selected. Clicking the editor's button writes its text to the caption and raises OnRenamed,
 * while validating the editor only hides and clears it. EnableRenameColumnOption attaches the menu
 * and validation handlers, and closing the owning form detaches them.
 */
using DevExpress.Utils.Menu;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using System;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraEditors;
using System.Linq;

namespace Xtenssions
{
    public class XGridColumnRenamer
    {
        public delegate void OnRenamedEventHandler(GridColumn c);
        OnRenamedEventHandler OnRenamedEvent;

        GridView _GridView;
        ButtonEdit _Editor;
        /// <summary>
        /// Holds the column under the pointer when the menu last opened. OnShowMenu sets it, and
        /// the rename item and the button click both read it later, so they act on that same
        /// column.
        /// </summary>
        GridColumn _Column;

        public event OnRenamedEventHandler OnRenamed
        {
            add
            {
                OnRenamedEvent += value;
            }
            remove
            {
                OnRenamedEvent -= value;
            }
        }

        /// <summary>
        /// Creates a new instance of the renamer, setting reference to 
        /// the grid, and creating the editor.
        /// </summary>
        public XGridColumnRenamer(GridView gv, bool Enabled = true)
        {
            _GridView = gv;
            SetUpRenameEditor(gv.GridControl);
            // FindForm is called on the grid here, so the grid must already sit on a form when the
            // renamer is built.
            gv.GridControl.FindForm().FormClosing += new FormClosingEventHandler(_FormClosing);
            if (Enabled)
            {
                EnableRenameColumnOption();
            }
        }

        void _FormClosing(object sender, FormClosingEventArgs e)
        {
            DisableRenameColumnOption();
        }
        

        void SetUpRenameEditor(Control ctr)
        {
            _Editor = new ButtonEdit();
            // The editor's first button is shown as a left arrow, and pressing it is the only path
            // in this class that commits the new caption.
            _Editor.Properties.Buttons[0].Kind = ButtonPredefines.Left;
            _Editor.ButtonClick += new ButtonPressedEventHandler(Editor_ButtonClick);
            _Editor.BackColor = DevExpress.LookAndFeel.LookAndFeelHelper.GetSystemColor(DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveLookAndFeel, SystemColors.ControlLightLight);
            _Editor.Parent = ctr;
            _Editor.BorderStyle = BorderStyles.NoBorder;
            _Editor.Properties.ValidateOnEnterKey = true;            
            _Editor.Visible = false;
        }

        void Editor_ButtonClick(object sender, ButtonPressedEventArgs e)
        {
            _Column.Caption = _Editor.Text;
            // Raised once the new caption is committed, so subscribers see the new caption.
            if (OnRenamedEvent != null) OnRenamedEvent(_Column);
            _Editor.Visible = false;
            _Editor.EditValue = null;
        }

        public void EnableRenameColumnOption()
        {
            _GridView.PopupMenuShowing += new PopupMenuShowingEventHandler(OnShowMenu);
            _Editor.Validated += new EventHandler(OnRenameEditorValidated);    
        }

        void OnRenameEditorValidated(object sender, EventArgs e)
        {
            // Validation closes the editor without touching the caption, so leaving the editor or
            // pressing Enter discards the typed text.
            _Editor.Visible = false;
            _Editor.EditValue = null;
        }

        void OnShowMenu(object sender, PopupMenuShowingEventArgs e)
        {
            // A menu opened where no column is hit gets no rename item.
            if (e.Menu == null || e.HitInfo.Column == null) { return; }

            DXMenuItem menuRenameColumn = new DXMenuItem("Rename Column", OnRenameColumn);
            _Column = e.HitInfo.Column;
            e.Menu.Items.Add(menuRenameColumn);
        }

        void OnRenameColumn(object sender, EventArgs e)
        {
            UpdateRenameEditor(_Column);
        }

        void UpdateRenameEditor(GridColumn col)
        {

            // The editor is placed over the area the view lays out for the column's caption,
            // shifted up two pixels.
            Rectangle bounds = ((GridViewInfo)_GridView.GetViewInfo()).ColumnsInfo[col].CaptionRect;
            bounds.Y -= 2;

            // An empty caption is replaced by the field name as the editor's starting text.
            if (col.Caption == string.Empty)
            {
                _Editor.EditValue = col.FieldName;
            }
            else
            {
                _Editor.EditValue = col.Caption;
            }
            _Editor.Bounds = bounds;
            _Editor.Visible = true;
            _Editor.Select();
            _Editor.SelectAll();
        }

        public void DisableRenameColumnOption()
        {
            _GridView.PopupMenuShowing -= new PopupMenuShowingEventHandler(OnShowMenu);
            _Editor.Validated -= new EventHandler(OnRenameEditorValidated);
        }

    }
}
