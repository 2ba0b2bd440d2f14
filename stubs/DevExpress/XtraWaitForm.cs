// Stand-in for DevExpress.XtraWaitForm: a wait form (see SplashScreenManager) and its progress panel,
// a marquee progress bar beside a caption and a description.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;

namespace DevExpress.XtraWaitForm
{
    public class WaitForm : XtraForm
    {
        public WaitForm()
        {
            FormBorderStyle = FormBorderStyle.FixedSingle;
            ControlBox = false;
            StartPosition = FormStartPosition.CenterScreen;
            ShowInTaskbar = false;
        }

        public virtual void SetCaption(string caption) { }
        public virtual void SetDescription(string description) { }
        public virtual void ProcessCommand(Enum cmd, object arg) { }
    }

    public class ProgressPanel : Panel
    {
        readonly Label caption = new Label { Dock = DockStyle.Top, Height = 20 }, description = new Label { Dock = DockStyle.Fill };
        readonly ProgressBar bar = new ProgressBar { Style = ProgressBarStyle.Marquee, Dock = DockStyle.Left, Width = 40 };

        public ProgressPanel()
        {
            Controls.AddRange(new Control[] { description, caption, bar });
            AppearanceCaption.Changed += (s, e) => AppearanceCaption.ApplyTo(caption);
            AppearanceDescription.Changed += (s, e) => AppearanceDescription.ApplyTo(description);
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDescription { get; } = new AppearanceObject();
        public int ImageHorzOffset { get => bar.Margin.Left; set => bar.Margin = new Padding(value, 0, 0, 0); }
        /// <summary>
        /// AutoHeight is only stored in this stub and never resizes the panel, whereas the
        /// DevExpress ProgressPanel fits its height to the caption and description when AutoHeight
        /// is true.
        /// </summary>
        public bool AutoHeight { get; set; }
        public string Caption { get => caption.Text; set => caption.Text = value; }
        public string Description { get => description.Text; set => description.Text = value; }
    }
}
