using DevExpress.Utils.Menu;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraTreeList;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Menu;
using System.Drawing;
using System.Windows.Forms;

namespace Xtenssions
{
    /// <summary>
    /// Lets the user retitle a tree list's columns, as XGridColumnRenamer does for a grid view: a
    /// right click on the tree offers "Rename Column" for each column; the caption is edited in a
    /// button editor laid over the top of the tree and committed by the editor's button. OnRenamed
    /// is raised once the new caption is committed.
    /// </summary>
    public class XTreeListColumnRenamer
    {
        public delegate void OnRenamedEventHandler(TreeListColumn c);
        public event OnRenamedEventHandler OnRenamed;

        readonly TreeList _Tree;
        readonly ButtonEdit _Editor = new ButtonEdit { Visible = false, BorderStyle = BorderStyles.NoBorder };
        TreeListColumn _Column;

        public XTreeListColumnRenamer(TreeList tr, bool Enabled = true)
        {
            _Tree = tr;
            _Editor.Parent = tr;
            _Editor.Properties.Buttons[0].Kind = ButtonPredefines.Left;
            _Editor.ButtonClick += (s, e) => { _Column.Caption = _Editor.Text; if (OnRenamed != null) OnRenamed(_Column); _Editor.Visible = false; };
            _Editor.Validated += (s, e) => _Editor.Visible = false;
            if (Enabled) EnableRenameColumnOption();
        }

        public void EnableRenameColumnOption()
        {
            _Tree.MouseClick += OnTreeClick;
        }

        public void DisableRenameColumnOption()
        {
            _Tree.MouseClick -= OnTreeClick;
        }

        void OnTreeClick(object sender, MouseEventArgs e)
        {
            if (e.Button != MouseButtons.Right) return;
            var menu = new TreeListMenu(_Tree);
            foreach (TreeListColumn c in _Tree.Columns)
            {
                TreeListColumn col = c;
                menu.Items.Add(new DXMenuItem("Rename Column " + (string.IsNullOrEmpty(c.Caption) ? c.FieldName : c.Caption), (s, a) => Rename(col)));
            }
            menu.Show(e.Location);
        }

        void Rename(TreeListColumn c)
        {
            _Column = c;
            _Editor.EditValue = string.IsNullOrEmpty(c.Caption) ? c.FieldName : c.Caption;
            _Editor.Bounds = new Rectangle(0, 0, _Tree.ClientSize.Width, _Editor.Height);
            _Editor.Visible = true;
            _Editor.BringToFront();
            _Editor.Select();
        }
    }
}
