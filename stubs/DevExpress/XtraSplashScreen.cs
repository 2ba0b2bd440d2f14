// Stand-in for DevExpress.XtraSplashScreen: a splash form (borderless, centred, showing its image) that
// the manager shows without blocking and closes again; one splash or wait form is open at a time.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors;

namespace DevExpress.XtraSplashScreen
{
    public enum ShowMode { Form, Image }

    public class SplashScreen : XtraForm
    {
        Image splashImage;

        public SplashScreen()
        {
            FormBorderStyle = FormBorderStyle.None;
            StartPosition = FormStartPosition.CenterScreen;
            ShowInTaskbar = false;
            BackgroundImageLayout = ImageLayout.Stretch;
        }

        public ShowMode ShowMode { get; set; }
        public Image SplashImage { get => splashImage; set { splashImage = value; BackgroundImage = value; } }
        public virtual void ProcessCommand(Enum cmd, object arg) { }
    }

    public static class SplashScreenManager
    {
        static Form current;

        public static void ShowForm(Type type)
        {
            CloseForm();
            current = (Form)Activator.CreateInstance(type);
            current.TopMost = true;
            current.Show();
            current.Refresh();
        }

        public static void CloseForm()
        {
            current?.Close();
            current?.Dispose();
            current = null;
        }
    }
}
