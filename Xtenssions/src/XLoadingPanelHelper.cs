/*
 * Shows and removes an XLoadingPanel over a control; the panel's constructor stores it in the
 * control's Tag, where both methods look for it.
 */
using System.Threading;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using Xtenssions.Controls;

public static class XLoadingPanelHelper
{
    public static XLoadingPanel xShowLoading(this Control c)
    {
        if (c.Tag is XLoadingPanel)
        {
            (c.Tag as XLoadingPanel).Dispose();
        }
        XLoadingPanel panel = new XLoadingPanel(c,H:30);
        // Blocks the calling thread for 100 ms before returning the panel.
        Thread.Sleep(100);
        return panel;
    }

    public static void xFinishLoading(this Control c)
    {
        
        if (c.Tag is XLoadingPanel)
        {
            (c.Tag as XLoadingPanel).Dispose();
        }
    }
}
