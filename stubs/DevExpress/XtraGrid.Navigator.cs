// Stand-in for the record navigators of DevExpress.XtraEditors (a grid's EmbeddedNavigator and
// DataNavigator): a ToolStrip of buttons and a record counter; the standard buttons move through
// and edit the rows of the grid that owns the navigator, custom buttons only raise ButtonClick.
using System;
using System.Collections.ObjectModel;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// Turns button objects into a ToolStrip of text buttons followed by a record counter, and
    /// rebuilds the strip when a button's Visible or Enabled changes or a custom button is added; a
    /// click raises ButtonClick and, unless handled, sends a standard button's type to the owning
    /// grid.
    /// </summary>
    public enum NavigatorButtonType { Custom, First, PrevPage, Prev, Next, NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit }
    public enum NavigatorButtonsTextLocation { None, Begin, Center, End }

    public class NavigatorButton
    {
        bool visible = true, enabled = true;
        internal Action Changed;
        public NavigatorButton(NavigatorButtonType type) { ButtonType = type; }
        public NavigatorButtonType ButtonType { get; }
        public object Tag { get; set; }
        public string Hint { get; set; }
        public int ImageIndex { get; set; } = -1;
        public bool Visible { get => visible; set { visible = value; Changed?.Invoke(); } }
        public bool Enabled { get => enabled; set { enabled = value; Changed?.Invoke(); } }
    }

    public class NavigatorCustomButton : NavigatorButton
    {
        public NavigatorCustomButton(int index, int imageIndex, bool enabled, bool visible, string hint, object tag) : base(NavigatorButtonType.Custom)
        { ImageIndex = imageIndex; Enabled = enabled; Visible = visible; Hint = hint; Tag = tag; }
    }

    public class NavigatorCustomButtons : Collection<NavigatorCustomButton>
    {
        internal Action Changed;
        public void AddRange(NavigatorCustomButton[] buttons) { foreach (var b in buttons) Add(b); }
        protected override void InsertItem(int index, NavigatorCustomButton item) { item.Changed = Changed; base.InsertItem(index, item); Changed?.Invoke(); }
    }

    public class NavigatorButtonsBase
    {
        internal readonly NavigatorButton[] Standard = new NavigatorButton[11];
        internal NavigatorButtonsBase(Action changed)
        {
            for (int i = 0; i < Standard.Length; i++) Standard[i] = new NavigatorButton((NavigatorButtonType)(i + 1)) { Changed = changed };
            CustomButtons.Changed = changed;
        }
        public NavigatorButton First => Standard[0];
        public NavigatorButton PrevPage => Standard[1];
        public NavigatorButton Prev => Standard[2];
        public NavigatorButton Next => Standard[3];
        public NavigatorButton NextPage => Standard[4];
        public NavigatorButton Last => Standard[5];
        public NavigatorButton Append => Standard[6];
        public NavigatorButton Remove => Standard[7];
        public NavigatorButton Edit => Standard[8];
        public NavigatorButton EndEdit => Standard[9];
        public NavigatorButton CancelEdit => Standard[10];
        public NavigatorCustomButtons CustomButtons { get; } = new NavigatorCustomButtons();
        public object ImageList { get; set; }
    }

    public class NavigatorButtonClickEventArgs : EventArgs
    {
        public NavigatorButtonClickEventArgs(NavigatorButton button) { Button = button; }
        public NavigatorButton Button { get; }
        public bool Handled { get; set; }
    }

    public delegate void NavigatorButtonClickEventHandler(object sender, NavigatorButtonClickEventArgs e);

    public class ControlNavigator : Control
    {
        /// <summary>
        /// Buttons show these fixed text symbols and ImageIndex and ImageList go unused, whereas
        /// DevExpress draws button images from the ImageList.
        /// </summary>
        static readonly string[] Texts = { "|<", "<<", "<", ">", ">>", ">|", "+", "-", "...", "OK", "X" };
        readonly ToolStrip strip = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden };
        readonly ToolStripLabel counter = new ToolStripLabel();
        string textStringFormat = "Record {0} of {1}";
        internal XtraGrid.GridControl Owner;

        public ControlNavigator()
        {
            Buttons = new NavigatorButtonsBase(Build);
            Height = 25;
            Controls.Add(strip);
            Build();
        }

        public NavigatorButtonsBase Buttons { get; }
        public NavigatorCustomButtons CustomButtons => Buttons.CustomButtons;
        public string TextStringFormat { get => textStringFormat; set { textStringFormat = value; Build(); } }
        public event NavigatorButtonClickEventHandler ButtonClick;
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        /// <summary>
        /// TextLocation is stored, but the counter always comes after the buttons; in DevExpress
        /// this setting places the record text.
        /// </summary>
        public NavigatorButtonsTextLocation TextLocation { get; set; }
        public string ToolTip { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public string ToolTipTitle { get; set; }

        internal void Build()
        {
            if (Buttons == null) return;
            strip.OverflowButton.HideDropDown(); // a button clicked in it may change the buttons
            strip.Items.Clear();
            foreach (var b in Buttons.Standard) Add(b, Texts[(int)b.ButtonType - 1]);
            foreach (var b in CustomButtons) Add(b, string.IsNullOrEmpty(b.Hint) ? Convert.ToString(b.Tag) : b.Hint);
            strip.Items.Add(counter);
            UpdateCounter();
        }

        internal void UpdateCounter()
        {
            var view = Owner?.MainView as XtraGrid.Views.Base.ColumnView;
            counter.Text = view == null ? "" : string.Format(textStringFormat, view.IsRow(view.FocusedRowHandle) ? view.FocusedRowHandle + 1 : 0, view.RowCount);
        }

        void Add(NavigatorButton b, string text)
        {
            if (!b.Visible) return;
            var item = new ToolStripButton(text) { Enabled = b.Enabled, ToolTipText = b.Hint, Tag = b };
            item.Click += (s, e) => PerformClick(b);
            strip.Items.Add(item);
        }

        public void PerformClick(NavigatorButton button)
        {
            var e = new NavigatorButtonClickEventArgs(button);
            ButtonClick?.Invoke(this, e);
            if (!e.Handled && button.ButtonType != NavigatorButtonType.Custom) Owner?.Navigate(button.ButtonType);
        }
    }

    /// <summary>
    /// Has no DataSource, unlike the DevExpress DataNavigator, which moves through a bound data
    /// source.
    /// </summary>
    public class DataNavigator : ControlNavigator { }
}
