using System;
using System.Windows.Forms;
using DevExpress.LookAndFeel;

namespace Xtenssions.Controls
{
    /// <summary>
    /// Busy bar placed over a control that disables the control. Disposing the panel enables the
    /// control again.
    /// </summary>
    public class XLoadingPanel : DevExpress.XtraEditors.MarqueeProgressBarControl
    {
        Control fParent;
        public XLoadingPanel(Control c, UserLookAndFeel lf=null, int H = 30)
        {
            if (lf != null)
            {
                this.LookAndFeel.Assign(lf);
            }
            
            else if (c is DevExpress.LookAndFeel.ISupportLookAndFeel)
            {
                this.LookAndFeel.Assign((c as DevExpress.LookAndFeel.ISupportLookAndFeel).LookAndFeel);
            }
            // The left edge is a quarter of c's width in from c's left edge on the form, the width
            // is half of c's width, and the bar is centred vertically in c's height. Example: c at
            // (100, 40) on the form, 200x50, H=30 gives (150, 50), width 100.
            Form f = c.FindForm();
            System.Drawing.Point p = (f != null && c.Parent != null) ? f.PointToClient(c.Parent.PointToScreen(c.Location)) : c.Location;
            this.Location = new System.Drawing.Point(p.X + c.Width / 4, p.Y + (c.Height - H) / 2);
            this.Width = c.Width / 2;
            this.Height = H;
            this.Parent = c.FindForm();
            this.BringToFront();
            
            
            
            c.Enabled = false;
            fParent = c;
            // The helpers find and dispose the panel through c.Tag, so any earlier Tag value on c
            // is overwritten.
            c.Tag = this;
        }
        
        protected override void Dispose(bool disposing)
        {
            base.Dispose(disposing);
            
            // The control is enabled again only on explicit disposal, never from the finalizer
            // path.
            if (fParent != null && disposing)
                fParent.Enabled = true;
        }
    }
}
