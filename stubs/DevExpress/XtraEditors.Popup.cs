// Stand-in for DevExpress.XtraEditors.Popup and the popup editor BlobBaseEdit: a borderless window
// that opens under its editor, with OK and close buttons (their bar goes when both are hidden), and
// closes on Escape/Enter, when left, or when disposed.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Popup;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors.Popup
{
    public class PopupBaseForm : Form
    {
        bool closing;
        public PopupBaseForm(PopupBaseEdit ownerEdit)
        {
            OwnerEdit = ownerEdit;
            FormBorderStyle = FormBorderStyle.SizableToolWindow;
            ControlBox = false; Text = ""; ShowInTaskbar = false; KeyPreview = true; StartPosition = FormStartPosition.Manual;
            Size = new Size(Math.Max(ownerEdit?.Width ?? 0, 200), 150);
        }

        public PopupBaseEdit OwnerEdit { get; }
        // Not sizable: no frame at all, since Mono gives any tool window a title bar.
        public bool AllowSizing { get => FormBorderStyle != FormBorderStyle.None; set => FormBorderStyle = value ? FormBorderStyle.SizableToolWindow : FormBorderStyle.None; }
        public void BeginControlUpdate() { SuspendLayout(); }
        public void EndControlUpdate() { ResumeLayout(true); }

        /// <summary>Opens the window under its editor.</summary>
        public virtual void ShowPopupForm()
        {
            if (OwnerEdit != null) Location = OwnerEdit.PointToScreen(new Point(0, OwnerEdit.Height));
            Show(OwnerEdit?.FindForm());
            Activate();
        }

        public virtual void ProcessKeyDown(KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Escape) { e.Handled = true; ClosePopup(PopupCloseMode.Cancel); }
            else if (e.KeyCode == Keys.Enter) { e.Handled = true; ClosePopup(PopupCloseMode.Normal); }
        }

        public void ClosePopup() { ClosePopup(PopupCloseMode.Normal); }

        protected void ClosePopup(PopupCloseMode mode)
        {
            if (closing) return;
            closing = true;
            if (OwnerEdit is BlobBaseEdit b) b.OnPopupClosed(mode);
            Close();
        }

        /// <summary>A popup disposed by its content (not closed) is closed for its editor all the same.</summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && !closing) { closing = true; (OwnerEdit as BlobBaseEdit)?.OnPopupClosed(PopupCloseMode.Immediate); }
            base.Dispose(disposing);
        }

        protected override void OnKeyDown(KeyEventArgs e) { ProcessKeyDown(e); if (!e.Handled) base.OnKeyDown(e); }
        protected override void OnDeactivate(EventArgs e) { base.OnDeactivate(e); if (Visible) ClosePopup(PopupCloseMode.Immediate); }
    }

    public class BlobBasePopupForm : PopupBaseForm
    {
        readonly FlowLayoutPanel bottom = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink };
        public BlobBasePopupForm(BlobBaseEdit ownerEdit) : base(ownerEdit)
        {
            OkButton = new SimpleButton { Text = "OK" };
            CloseButton = new SimpleButton { Text = "Cancel" };
            OkButton.Click += (s, e) => ClosePopup(PopupCloseMode.Normal);
            CloseButton.Click += (s, e) => ClosePopup(PopupCloseMode.Cancel);
            bottom.Controls.Add(CloseButton);
            bottom.Controls.Add(OkButton);
            Controls.Add(bottom);
        }
        public SimpleButton OkButton { get; }
        public SimpleButton CloseButton { get; }
    }
}

namespace DevExpress.XtraEditors
{
    /// <summary>An editor whose drop-down is a popup window made by CreatePopupForm.</summary>
    public class BlobBaseEdit : PopupBaseEdit
    {
        PopupBaseForm popup;
        public BlobBaseEdit() : base(new RepositoryItemBlobBaseEdit()) { }
        public new RepositoryItemBlobBaseEdit Properties => (RepositoryItemBlobBaseEdit)base.Properties;
        public event ClosedEventHandler Closed;

        protected virtual PopupBaseForm CreatePopupForm() => new BlobBasePopupForm(this);
        public override bool IsPopupOpen => popup != null;

        public override void ShowPopup()
        {
            if (popup != null) return;
            popup = CreatePopupForm();
            RaisePopup();
            popup.ShowPopupForm();
        }

        public override void ClosePopup() { popup?.ClosePopup(); }
        /// <summary>
        /// This closes in Normal mode, so CloseUp reports AcceptValue as true; the library's
        /// CancelPopup closes with Cancel and discards the popup's value.
        /// </summary>
        public override void CancelPopup() { popup?.ClosePopup(); }

        protected virtual void OnPopupClosing(CloseUpEventArgs e) { Properties.RaiseCloseUp(this, e); }

        internal void OnPopupClosed(PopupCloseMode mode)
        {
            popup = null;
            OnPopupClosing(new CloseUpEventArgs(EditValue, mode != PopupCloseMode.Cancel, mode));
            Closed?.Invoke(this, new ClosedEventArgs(mode));
        }
    }
}
