// Stand-in for DevExpress.XtraEditors.Design.UnboundColumnExpressionEditorForm: a dialog where the
// expression of an unbound grid column is typed; Expression holds the text after OK.
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.Design
{
    public class UnboundColumnExpressionEditorForm : XtraForm
    {
        /// <summary>
        /// A plain multiline text box stands in for the library's expression editor, which also
        /// lists columns, functions and operators to insert.
        /// </summary>
        readonly TextBox text = new TextBox { Multiline = true, Dock = DockStyle.Fill, ScrollBars = ScrollBars.Vertical };

        public UnboundColumnExpressionEditorForm(string expression = "")
        {
            Text = "Expression Editor";
            Size = new Size(420, 240);
            StartPosition = FormStartPosition.CenterParent;
            var buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, Height = 32 };
            var cancel = new SimpleButton { Text = "Cancel", DialogResult = DialogResult.Cancel };
            var ok = new SimpleButton { Text = "OK", DialogResult = DialogResult.OK };
            buttons.Controls.Add(cancel);
            buttons.Controls.Add(ok);
            Controls.Add(text);
            Controls.Add(buttons);
            AcceptButton = ok; CancelButton = cancel;
            text.Text = expression ?? "";
        }

        public string Expression => text.Text;
    }
}
