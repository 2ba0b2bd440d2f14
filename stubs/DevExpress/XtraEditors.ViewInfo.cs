// Stand-in for DevExpress.XtraEditors.ViewInfo and DevExpress.XtraEditors.Drawing: where an editor's
// parts lie (its bounds, the bounds of each button), read from the WinForms controls that show them.
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Drawing;

namespace DevExpress.XtraEditors.ViewInfo
{
    public class BaseControlViewInfo
    {
        public BaseControlViewInfo(Control owner) { Owner = owner; }
        protected Control Owner { get; }
        public Rectangle Bounds => Owner == null ? Rectangle.Empty : new Rectangle(Point.Empty, Owner.Size);
    }

    public class BaseEditViewInfo : BaseControlViewInfo
    {
        public BaseEditViewInfo(BaseEdit editor) : base(editor) { }
        public BaseEdit OwnerEdit => (BaseEdit)Owner;
    }

    public class TextEditViewInfo : BaseEditViewInfo
    {
        public TextEditViewInfo(BaseEdit editor) : base(editor) { }
    }

    public class ButtonEditViewInfo : TextEditViewInfo
    {
        public ButtonEditViewInfo(ButtonEdit editor) : base(editor) { }

        /// <summary>The drawing arguments of a button: its bounds in the editor (null if not shown).</summary>
        public EditorButtonObjectInfoArgs ButtonInfoByButton(EditorButton button)
        {
            var c = ((ButtonEdit)Owner).ButtonControl(button);
            if (c == null) return null;
            var r = Owner.RectangleToClient(c.RectangleToScreen(c.ClientRectangle));
            return new EditorButtonObjectInfoArgs(button) { Bounds = r };
        }
    }
}

namespace DevExpress.XtraEditors.Drawing
{
    public class EditorButtonObjectInfoArgs : StyleObjectInfoArgs
    {
        public EditorButtonObjectInfoArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }
}
