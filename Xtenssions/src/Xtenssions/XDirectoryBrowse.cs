/*
 * Puts a folder-browse button on a DevExpress button editor: the button tagged "directory" gets a
 * folder glyph, and clicking it opens a FolderBrowserDialog seeded with the editor's current text,
 * writing the chosen path back on OK. One dialog instance is created per object and reused for
 * every click. SetValidationRule adds a rule to the editor that requires an existing directory.
 */
using DevExpress.XtraEditors;
using System;
using System.Windows.Forms;
using DevExpress.XtraEditors.DXErrorProvider;
using Xtenssions.Properties;
namespace Xtenssions
{
    public class XDirectoryBrowse
    {
        public XDirectoryBrowse(ButtonEdit ed)
        {
            var b = ed.xButtonFromTag("directory");
            b.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph;
            b.Image = Resources.folder_16;

            _SaveDirectoryDialog = new FolderBrowserDialog();
            _ed = ed;
            _ed.ButtonClick +=_ButtonClick;
        }
        public XDirectoryBrowse(DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit ed)
        {
            var b = ed.xButtonFromTag("directory");
            b.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph;
            b.Image = Resources.folder_16;

            _SaveDirectoryDialog = new FolderBrowserDialog();
            // This constructor sets no value for _ed, so only the ButtonEdit constructor gives
            // SetValidationRule an editor to bind to.
            ed.ButtonClick +=_ButtonClick;
        }

        private ButtonEdit _ed;
        private FolderBrowserDialog _SaveDirectoryDialog;
        public FolderBrowserDialog SaveDirectoryDialog
        {
            get
            {
                return _SaveDirectoryDialog;
            }
        }

        private void _ButtonClick(object sender, DevExpress.XtraEditors.Controls.ButtonPressedEventArgs e)
        {
            if (e.Button.Tag.ToString().Equals("directory"))
            {
                // When the editor is empty, SelectedPath keeps whatever the shared dialog held
                // from its previous use.
                if (((ButtonEdit)sender).EditValue != null)
                {
                    // The cast uses the editor that raised the event, so the same handler serves a
                    // standalone editor and in-grid editors from a repository item.
                    this._SaveDirectoryDialog.SelectedPath = ((ButtonEdit)sender).EditValue.ToString();
                }
                if (this._SaveDirectoryDialog.ShowDialog() == DialogResult.OK)
                {
                    ((ButtonEdit)sender).EditValue = this._SaveDirectoryDialog.SelectedPath;
                }
            }
        }

        /// <summary>
        /// The rule fails on a null value and on any path that is not an existing directory.
        /// </summary>
        public CustomValidationRule SetValidationRule(
      ref DXValidationProvider vp)
        {
            return vp.xSetValidationRule(_ed, (Control ed, object v) => !(v == null) && System.IO.Directory.Exists(v.ToString()));
        }
    }
}
