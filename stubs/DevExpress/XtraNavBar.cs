// Stand-in for DevExpress.XtraNavBar: a navigation pane on a Panel. Each group is a header button at
// the bottom; the active group shows above them, as its control container or as a list of links that
// raise their item's LinkClicked.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Controls;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraNavBar.ViewInfo
{
    public class BaseViewInfoRegistrator { }
    public class SkinNavigationPaneViewInfoRegistrator : BaseViewInfoRegistrator { }
}

namespace DevExpress.XtraNavBar
{
    public enum NavBarGroupStyle { Default, SmallIconsText, LargeIconsText, SmallIconsList, LargeIconsList, ControlContainer }
    public enum NavBarImage { Default, Small, Large }

    public class NavBarLinkEventArgs : EventArgs
    {
        public NavBarLinkEventArgs(NavBarItemLink link) { Link = link; }
        public NavBarItemLink Link { get; }
    }

    public delegate void NavBarLinkEventHandler(object sender, NavBarLinkEventArgs e);

    public class NavBarGroupEventArgs : EventArgs
    {
        public NavBarGroupEventArgs(NavBarGroup group) { Group = group; }
        public NavBarGroup Group { get; }
    }

    public delegate void NavBarGroupEventHandler(object sender, NavBarGroupEventArgs e);

    public class NavBarItem : Component
    {
        public event NavBarLinkEventHandler LinkClicked;
        public string Name { get; set; }
        public string Caption { get; set; }
        public Image SmallImage { get; set; }
        public int SmallImageIndex { get; set; }
        public int LargeImageIndex { get; set; }
        internal void RaiseLinkClicked(NavBarItemLink link) { LinkClicked?.Invoke(this, new NavBarLinkEventArgs(link)); }
    }

    public class NavBarItemLink
    {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
    }

    public class NavLinkCollection : Collection<NavBarItemLink>
    {
        public void AddRange(NavBarItemLink[] links) { foreach (var l in links) Add(l); }
    }

    public class NavItemCollection : Collection<NavBarItem>
    {
        public void AddRange(NavBarItem[] items) { foreach (var i in items) Add(i); }
    }

    public class NavGroupCollection : Collection<NavBarGroup>
    {
        readonly NavBarControl owner;
        internal NavGroupCollection(NavBarControl owner) { this.owner = owner; }
        public void AddRange(NavBarGroup[] groups) { foreach (var g in groups) Add(g); }
        protected override void InsertItem(int index, NavBarGroup item) { base.InsertItem(index, item); owner.ShowGroups(); }
    }

    public class NavBarGroup : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Image SmallImage { get; set; }
        public NavLinkCollection ItemLinks { get; } = new NavLinkCollection();
        public int SelectedLinkIndex { get; set; }
        public NavBarImage GroupCaptionUseImage { get; set; }
        /// <summary>
        /// GroupStyle is stored but never read in this stub, so a group without a ControlContainer
        /// always shows as a list of caption buttons with small images, unlike DevExpress, which
        /// lays a group out as its style asks, with large or small icons, text or a list.
        /// </summary>
        public NavBarGroupStyle GroupStyle { get; set; }
        public NavBarGroupControlContainer ControlContainer { get; set; }
        public bool Expanded { get; set; }
        public int GroupClientHeight { get; set; }
    }

    public class NavBarGroupControlContainer : Panel { }

    public class OptionsNavPane
    {
        public ExpandButtonMode ExpandButtonMode { get; set; }
        public int ExpandedWidth { get; set; }
    }

    public class NavBarControl : Panel, ISupportInitialize
    {
        readonly Panel content = new Panel { Dock = DockStyle.Fill, AutoScroll = true };
        NavBarGroup active;

        public NavBarControl() { Groups = new NavGroupCollection(this); Controls.Add(content); }
        public NavGroupCollection Groups { get; }
        public NavItemCollection Items { get; } = new NavItemCollection();
        public OptionsNavPane OptionsNavPane { get; } = new OptionsNavPane();
        public ViewInfo.BaseViewInfoRegistrator View { get; set; }
        /// <summary>
        /// AllowSelectedLink, EachGroupHasSelectedLink and SelectedLinkIndex are ignored in this
        /// stub, so a clicked link is never marked as selected, unlike DevExpress, which highlights
        /// the selected link.
        /// </summary>
        public bool AllowSelectedLink { get; set; }
        public bool EachGroupHasSelectedLink { get; set; }
        public string ContentButtonHint { get; set; }
        /// <summary>
        /// This stub only stores the value and hides Panel.BorderStyle, so setting it draws no
        /// border, unlike DevExpress, where it changes the control's border.
        /// </summary>
        public new BorderStyles BorderStyle { get; set; }
        public event NavBarGroupEventHandler ActiveGroupChanged;
        public void BeginInit() { }
        public void EndInit() { }

        public NavBarGroup ActiveGroup
        {
            get => active;
            set
            {
                if (active == value) return;
                active = value;
                ShowGroups();
                ActiveGroupChanged?.Invoke(this, new NavBarGroupEventArgs(value));
            }
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); ShowGroups(); }

        internal void ShowGroups()
        {
            // A group outside the pane's groups (the designer may name one) can't be shown: the first group is.
            if (!Groups.Contains(active) && Groups.Count > 0) active = Groups[0];
            if (!IsHandleCreated) return;
            SuspendLayout();
            for (int i = Controls.Count - 1; i >= 0; i--) if (Controls[i] is Button b) b.Dispose();
            for (int i = content.Controls.Count - 1; i >= 0; i--) if (content.Controls[i] is Button l) l.Dispose();
            foreach (var g in Groups)
            {
                var group = g;
                var h = new Button { Text = g.Caption, Image = g.SmallImage, Dock = DockStyle.Bottom, Height = 34, TextImageRelation = TextImageRelation.ImageBeforeText, ImageAlign = ContentAlignment.MiddleLeft, TextAlign = ContentAlignment.MiddleLeft, Name = g.Name };
                if (g.Appearance.Options.UseFont) h.Font = g.Appearance.Font;
                h.Click += (s, e) => ActiveGroup = group;
                Controls.Add(h);
                if (g.ControlContainer == null) continue;
                g.ControlContainer.Dock = DockStyle.Fill;
                content.Controls.Add(g.ControlContainer);
                g.ControlContainer.Visible = g == active;
            }
            if (active != null && active.ControlContainer == null)
                for (int i = active.ItemLinks.Count - 1; i >= 0; i--)
                {
                    var link = active.ItemLinks[i];
                    // A flat button, not a LinkLabel: Mono's LinkLabel cuts its text by the padding and draws the image over it.
                    var l = new Button { Text = link.Item.Caption, Image = link.Item.SmallImage, FlatStyle = FlatStyle.Flat, ForeColor = Color.Blue, TextImageRelation = TextImageRelation.ImageBeforeText, ImageAlign = ContentAlignment.MiddleLeft, TextAlign = ContentAlignment.MiddleLeft, Padding = new Padding(20, 0, 0, 0), Dock = DockStyle.Top, Height = 26, Name = link.Item.Name };
                    l.FlatAppearance.BorderSize = 0;
                    l.Click += (s, e) => link.Item.RaiseLinkClicked(link);
                    content.Controls.Add(l);
                }
            ResumeLayout();
        }
    }
}
