// Stand-in for DevExpress.XtraTreeList: a tree list on a WinForms TreeView. Its nodes are built from the
// rows of DataSource (KeyFieldName/ParentFieldName), show the visible columns' values, carry a check
// state (with Indeterminate) and give their row's values by field name. Filled from empty, the
// first node is focused; filled again, the focused row keeps the focus, or none stays focused. Each fill
// reports the focus it ends with.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;
using DevExpress.XtraTreeList.Nodes.Operations;

namespace DevExpress.XtraTreeList.Columns
{
    /// <summary>
    /// Nodes are rebuilt from the rows whenever the list is marked dirty (a new DataSource, EndInit
    /// or a ListChanged event), at the next access that needs them. Each rebuild makes new node
    /// objects, so a node kept from an earlier fill is matched back to its row by its key. Each
    /// fill also raises FocusedNodeChanged even when the focused row stayed the same, unlike
    /// DevExpress, which raises it only when the focus moves.
    /// </summary>
    public class TreeListOptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
    }

    public class TreeListColumn
    {
        public string Name { get; set; }
        public string FieldName { get; set; }
        public string Caption { get; set; }
        public TreeListOptionsColumn OptionsColumn { get; } = new TreeListOptionsColumn();
        public int MinWidth { get; set; }
        public int Width { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; } = -1;
    }

    public class TreeListColumnCollection : Collection<TreeListColumn>
    {
        public void AddRange(TreeListColumn[] columns) { foreach (var c in columns) Add(c); }
    }
}

namespace DevExpress.XtraTreeList.Nodes
{
    public class TreeListNodes : Collection<TreeListNode> { }

    public class TreeListNode
    {
        readonly TreeList tree;
        CheckState checkState;
        internal readonly TreeNode View = new TreeNode();
        internal TreeListNode(TreeList tree, object row) { this.tree = tree; Row = row; View.Tag = this; }
        internal object Row { get; }
        internal string Key;
        public TreeListNodes Nodes { get; } = new TreeListNodes();
        public TreeListNode ParentNode { get; internal set; }
        public bool HasChildren => Nodes.Count > 0;
        public TreeListNode PrevVisibleNode => View.PrevVisibleNode?.Tag as TreeListNode;
        public object this[object column] => GetValue(column);
        public object GetValue(object column) => tree.GetRowValue(Row, column is TreeListColumn c ? c.FieldName : Convert.ToString(column));
        public bool Expanded { get => View.IsExpanded; set { if (value) View.Expand(); else View.Collapse(); } }
        public bool Checked { get => CheckState == CheckState.Checked; set => CheckState = value ? CheckState.Checked : CheckState.Unchecked; }
        public CheckState CheckState { get => checkState; set { checkState = value; tree.ShowCheck(this); } }
    }
}

namespace DevExpress.XtraTreeList.Nodes.Operations
{
    public abstract class TreeListOperation
    {
        public abstract void Execute(TreeListNode node);
        public virtual bool NeedsFullIteration => true;
    }

    public class TreeListNodesIterator
    {
        readonly TreeList tree;
        internal TreeListNodesIterator(TreeList tree) { this.tree = tree; }
        public void DoOperation(TreeListOperation operation) { Visit(tree.Nodes, operation); }

        static void Visit(TreeListNodes nodes, TreeListOperation op)
        {
            foreach (var n in nodes)
            {
                op.Execute(n);
                if (op.NeedsFullIteration || n.Expanded) Visit(n.Nodes, op);
            }
        }
    }
}

namespace DevExpress.XtraTreeList.Menu
{
    public class TreeListMenu : DXPopupMenu
    {
        readonly TreeList tree;
        public TreeListMenu(TreeList tree) { this.tree = tree; }
        public void Show(Point location) { ShowPopup(tree, location); }
    }
}

namespace DevExpress.XtraTreeList
{
    public enum HitInfoType { None, Cell, Button, CheckBox, Empty }

    public class NodeEventArgs : EventArgs
    {
        public NodeEventArgs(TreeListNode node) { Node = node; }
        public TreeListNode Node { get; }
    }

    public delegate void NodeEventHandler(object sender, NodeEventArgs e);

    public class CheckNodeEventArgs : NodeEventArgs
    {
        public CheckNodeEventArgs(TreeListNode node, CheckState prevState, CheckState state) : base(node) { PrevState = prevState; State = state; }
        public CheckState PrevState { get; }
        public CheckState State { get; set; }
    }

    public delegate void CheckNodeEventHandler(object sender, CheckNodeEventArgs e);

    public class FocusedNodeChangedEventArgs : NodeEventArgs
    {
        public FocusedNodeChangedEventArgs(TreeListNode node) : base(node) { }
    }

    public delegate void FocusedNodeChangedEventHandler(object sender, FocusedNodeChangedEventArgs e);

    public class TreeListHitInfo
    {
        internal TreeListHitInfo(TreeListNode node, HitInfoType type) { Node = node; HitInfoType = type; }
        public TreeListNode Node { get; }
        public HitInfoType HitInfoType { get; }
    }

    public class TreeListOptionsBehavior
    {
        /// <summary>
        /// Ignored, as is each column's AllowEdit: this stub has no in-place cell editor, unlike
        /// DevExpress, which edits cells when these allow it.
        /// </summary>
        public bool Editable { get; set; } = true;
        public bool PopulateServiceColumns { get; set; }
    }

    public class TreeListOptionsView
    {
        internal TreeView View;
        public bool ShowCheckBoxes { get => View.CheckBoxes; set => View.CheckBoxes = value; }
        /// <summary>
        /// Stored but never read, and so are the columns' Width and MinWidth: this stub draws no
        /// column headers, and each node shows its visible columns' values joined by two spaces in
        /// one label, unlike DevExpress's grid of columns.
        /// </summary>
        public bool ShowColumns { get; set; } = true;
    }

    public class TreeList : Control, ISupportInitialize
    {
        readonly TreeView view = new TreeView { Dock = DockStyle.Fill, HideSelection = false };
        object dataSource, selectImageList;
        IList rows;
        PropertyDescriptorCollection props;
        TreeListNode focused;
        bool checking, dirty, filling;
        readonly TreeListNodes nodes = new TreeListNodes();

        public TreeList()
        {
            OptionsView.View = view;
            Controls.Add(view);
            view.BeforeCheck += (s, e) => { if (!checking) { e.Cancel = true; UserCheck((TreeListNode)e.Node.Tag); } };
            // Mono's view, given the focus back, may select a node of an earlier fill: SetFocusedNode maps it.
            view.AfterSelect += (s, e) => { if (!filling) SetFocusedNode((TreeListNode)e.Node?.Tag); };
            view.MouseClick += (s, e) => OnMouseClick(e);
            NodesIterator = new TreeListNodesIterator(this);
        }

        public TreeListColumnCollection Columns { get; } = new TreeListColumnCollection();
        internal TreeListNodes Nodes { get { PopulateNodes(); return nodes; } }
        public TreeListOptionsBehavior OptionsBehavior { get; } = new TreeListOptionsBehavior();
        public TreeListOptionsView OptionsView { get; } = new TreeListOptionsView();
        public TreeListNodesIterator NodesIterator { get; }
        public string KeyFieldName { get; set; }
        public string ParentFieldName { get; set; }
        public string ImageIndexFieldName { get; set; }
        public event NodeEventHandler AfterCheckNode;
        public event CheckNodeEventHandler BeforeCheckNode;
        public event FocusedNodeChangedEventHandler FocusedNodeChanged;

        public object SelectImageList
        {
            get => selectImageList;
            set { selectImageList = value; view.ImageList = value is ImageCollection c ? c.ImageList : value as ImageList; }
        }

        public object DataSource
        {
            get => dataSource;
            set
            {
                if (rows is IBindingList old) old.ListChanged -= OnListChanged;
                dataSource = value;
                rows = value == null ? null : ListBindingHelper.GetList(value) as IList;
                if (rows is IBindingList bl) bl.ListChanged += OnListChanged;
                dirty = true;
            }
        }

        public TreeListNode FocusedNode { get { PopulateNodes(); return focused; } set => SetFocusedNode(value); }
        public void SetFocusedNode(TreeListNode node)
        {
            PopulateNodes();
            // A node of an earlier fill stands for the node of its row in this one, as DevExpress keeps its nodes.
            if (node != null && !AllNodes(nodes).Contains(node)) node = AllNodes(nodes).FirstOrDefault(n => n.Key == node.Key);
            view.SelectedNode = node?.View; FocusNode(node);
        }
        public void ExpandAll() { PopulateNodes(); view.ExpandAll(); }
        public void BeginInit() { }
        public void EndInit() { dirty = true; }

        public TreeListNode FindNodeByFieldValue(string fieldName, object value)
        {
            foreach (var n in AllNodes(Nodes)) if (Equals(Convert.ToString(n.GetValue(fieldName)), Convert.ToString(value))) return n;
            return null;
        }

        public TreeListHitInfo CalcHitInfo(Point pt)
        {
            PopulateNodes();
            var h = view.HitTest(pt);
            var type = h.Node == null ? HitInfoType.None
                : h.Location == TreeViewHitTestLocations.StateImage ? HitInfoType.CheckBox
                : h.Location == TreeViewHitTestLocations.PlusMinus ? HitInfoType.Button
                : (h.Location & (TreeViewHitTestLocations.Label | TreeViewHitTestLocations.Image | TreeViewHitTestLocations.RightOfLabel)) != 0 ? HitInfoType.Cell : HitInfoType.Empty;
            return new TreeListHitInfo(h.Node?.Tag as TreeListNode, type);
        }

        internal object GetRowValue(object row, string field) => props?.Find(field, true)?.GetValue(row);

        internal void ShowCheck(TreeListNode n)
        {
            // Indeterminate shows as an empty box here, since the view's check box has only two
            // states, unlike DevExpress, which draws a distinct indeterminate box.
            checking = true;
            try { n.View.Checked = n.CheckState == CheckState.Checked; } finally { checking = false; }
        }

        void UserCheck(TreeListNode n)
        {
            var e = new CheckNodeEventArgs(n, n.CheckState, n.CheckState == CheckState.Checked ? CheckState.Unchecked : CheckState.Checked);
            BeforeCheckNode?.Invoke(this, e);
            n.CheckState = e.State;
            AfterCheckNode?.Invoke(this, new NodeEventArgs(n));
        }

        string focusedKey;

        void FocusNode(TreeListNode node)
        {
            if (node == focused) return;
            focused = node;
            // The focused row keeps the focus when the data changes under it.
            focusedKey = node == null ? null : Convert.ToString(node.GetValue(KeyFieldName));
            // The arguments carry only the new node, unlike DevExpress's
            // FocusedNodeChangedEventArgs, which also gives OldNode.
            FocusedNodeChanged?.Invoke(this, new FocusedNodeChangedEventArgs(node));
        }

        static IEnumerable<TreeListNode> AllNodes(TreeListNodes nodes)
        {
            foreach (var n in nodes)
            {
                yield return n;
                foreach (var c in AllNodes(n.Nodes)) yield return c;
            }
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            dirty = true;
            if (IsHandleCreated) BeginInvoke((MethodInvoker)PopulateNodes);
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); PopulateNodes(); }

        void PopulateNodes()
        {
            if (!dirty) return;
            dirty = false;
            props = rows == null ? null : ListBindingHelper.GetListItemProperties(rows);
            var first = nodes.Count == 0;
            filling = true; // the old nodes' rows may have left the table: the view's selection while filling is not read
            view.BeginUpdate();
            view.Nodes.Clear();
            nodes.Clear();
            focused = null;
            if (rows != null && props != null)
            {
                var shown = new List<TreeListColumn>();
                foreach (var c in Columns) if (c.Visible || c.VisibleIndex >= 0) shown.Add(c);
                if (shown.Count == 0) shown.AddRange(Columns);
                shown.Sort((a, b) => a.VisibleIndex.CompareTo(b.VisibleIndex));
                var byKey = new Dictionary<string, TreeListNode>();
                var all = new List<TreeListNode>();
                foreach (var r in rows)
                {
                    var n = new TreeListNode(this, r);
                    var text = new List<string>();
                    foreach (var c in shown) text.Add(Convert.ToString(n.GetValue(c.FieldName)));
                    n.View.Text = string.Join("  ", text);
                    if (!string.IsNullOrEmpty(ImageIndexFieldName)) n.View.ImageIndex = n.View.SelectedImageIndex = int.TryParse(Convert.ToString(n.GetValue(ImageIndexFieldName)), out var img) ? img : 0;
                    byKey[n.Key = Convert.ToString(n.GetValue(KeyFieldName))] = n;
                    all.Add(n);
                }
                foreach (var n in all)
                {
                    byKey.TryGetValue(Convert.ToString(n.GetValue(ParentFieldName)), out var p);
                    if (p == n) p = null;
                    n.ParentNode = p;
                    (p?.Nodes ?? nodes).Add(n);
                    (p?.View.Nodes ?? view.Nodes).Add(n.View);
                    if (focusedKey != null && Convert.ToString(n.GetValue(KeyFieldName)) == focusedKey) { focused = n; view.SelectedNode = n.View; }
                }
            }
            view.EndUpdate();
            filling = false;
            // Filled from empty, or the focused row gone: the first node takes the focus.
            if (focused == null && nodes.Count > 0 && (first || focusedKey != null)) SetFocusedNode(nodes[0]);
            else FocusedNodeChanged?.Invoke(this, new FocusedNodeChangedEventArgs(focused));
        }
    }
}
