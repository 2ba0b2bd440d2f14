/*
 * Adds file-open, file-save or folder-picker buttons to DevExpress button editors. Each
 * constructor finds the button tagged "browse" through XButtonEdit.xButtonFromTag, gives it a
 * glyph and creates one matching dialog. XDirectoryBrowse does the same for a button tagged
 * "directory". Both hook _ButtonClick, which chooses the dialog by the clicked button's tag and
 * writes the picked path into the clicked editor's EditValue. The field _ed holds the editor last
 * wired or clicked, and SetValidationRule reads it at call time.
 */
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.DXErrorProvider;
using DevExpress.XtraEditors.Repository;
using System;
using System.Windows.Forms;
using Xtenssions.Properties;

namespace Xtenssions
{
    public class XFileBrowse
    {
        public delegate void OnFileOkEventHandler(string fn);
        /// <summary>
        /// Raised after a picked file path has been written into the editor. A folder pick never
        /// raises it.
        /// </summary>
        public event OnFileOkEventHandler OnFileOk;

        private ButtonEdit _ed;
        /// <summary>
        /// Decides which of the two file dialogs exists: the constructor creates only the open
        /// dialog or only the save dialog, and the other field stays null.
        /// </summary>
        private bool _IsOpen;

        private OpenFileDialog _OpenFileDialog;
        public OpenFileDialog OpenFileDialog
        {
            get { return _OpenFileDialog; }
        }

        private SaveFileDialog _SaveFileDialog;
        public SaveFileDialog SaveFileDialog
        {
            get { return _SaveFileDialog; }
        }

        private FolderBrowserDialog _SaveDirectoryDialog;
        public FolderBrowserDialog SaveDirectoryDialog
        {
            get { return _SaveDirectoryDialog; }
        }

        private EditorButton _Button;
        public EditorButton Button
        {
            get { return _Button; }
        }

        public XFileBrowse(ButtonEdit ed, string Filter, bool IsOpen = true)
        {
            _IsOpen = IsOpen;

            _Button = XButtonEdit.xButtonFromTag(ed, "browse");
            _Button.Kind = ButtonPredefines.Glyph;

            if (_IsOpen)
            {
                _Button.Image = Resources.file_open16;

                _OpenFileDialog = new OpenFileDialog {Filter = Filter};
            }
            else
            {
                _Button.Image = Resources.file_save16;

                _SaveFileDialog = new SaveFileDialog {Filter = Filter};
            }

            _ed = ed;
            _ed.ButtonClick += _ButtonClick;
        }

        /// <summary>
        /// Unlike the ButtonEdit overload, this one leaves _ed unset, because a repository item is
        /// not an editor; _ed is filled from the click sender later.
        /// </summary>
        public XFileBrowse(RepositoryItemButtonEdit ed, string Filter, bool IsOpen = true)
        {
            _IsOpen = IsOpen;

            _Button = XButtonEdit.xButtonFromTag(ed, "browse");
            _Button.Kind = ButtonPredefines.Glyph;

            if (_IsOpen)
            {
                _Button.Image = Resources.file_open16;

                _OpenFileDialog = new OpenFileDialog {Filter = Filter};
            }
            else
            {
                _Button.Image = Resources.file_save16;

                _SaveFileDialog = new SaveFileDialog {Filter = Filter};
            }

            ed.ButtonClick += _ButtonClick;
        }

        public void XDirectoryBrowse(ButtonEdit ed)
        {
            EditorButton dirButton = XButtonEdit.xButtonFromTag(ed, "directory");
            dirButton.Kind = ButtonPredefines.Glyph;
            dirButton.Image = Resources.folder_16;

            _SaveDirectoryDialog = new FolderBrowserDialog();

            _ed = ed;
            _ed.ButtonClick += _ButtonClick;
        }

        /// <summary>
        /// Also leaves _ed unset; the folder dialog's result goes to whichever editor raised the
        /// click.
        /// </summary>
        public void XDirectoryBrowse(RepositoryItemButtonEdit ed)
        {
            EditorButton dirButton = XButtonEdit.xButtonFromTag(ed, "directory");
            dirButton.Kind = ButtonPredefines.Glyph;
            dirButton.Image = Resources.folder_16;

            _SaveDirectoryDialog = new FolderBrowserDialog();
            ed.ButtonClick += _ButtonClick;
        }

        void _ButtonClick(object sender, ButtonPressedEventArgs e)
        {
            if (e.Button.Tag.ToString().Equals("browse"))
            {
                // The sender is the editor that was clicked, so one instance can serve every
                // in-place editor built from a repository item.
                _ed = (ButtonEdit) sender;

                if (_IsOpen)
                {
                    if (_OpenFileDialog.ShowDialog() == DialogResult.OK)
                    {
                        // An opened path is accepted only if xFile.xFileExist confirms it.
                        // Otherwise the editor keeps its value and OnFileOk is not raised.
                        if (xFile.xFileExist(_OpenFileDialog.FileName))
                        {
                            _ed.EditValue = _OpenFileDialog.FileName;
                            OnFileOk?.Invoke(_OpenFileDialog.FileName);
                        }
                    }
                }
                else
                {
                    // The save branch does no existence check, so a new file name is accepted.
                    if (_SaveFileDialog.ShowDialog() == DialogResult.OK)
                    {
                        _ed.EditValue = _SaveFileDialog.FileName;
                        OnFileOk?.Invoke(_SaveFileDialog.FileName);
                    }
                }
            }
            else if (e.Button.Tag.ToString().Equals("directory"))
            {
                _ed = (ButtonEdit) sender;

                if (_SaveDirectoryDialog.ShowDialog() == DialogResult.OK)
                    _ed.EditValue = _SaveDirectoryDialog.SelectedPath;
            }
        }

        /// <summary>
        /// A value passes when it is non-null and its string names an existing file. It binds to
        /// _ed as it is now, so call this only after _ed has been set by the ButtonEdit
        /// constructor, XDirectoryBrowse(ButtonEdit) or a click.
        /// </summary>
        public CustomValidationRule SetValidationRule(ref DXValidationProvider vp)
        {
            return XValidation.xSetValidationRule(vp, _ed, (ed,v) => v != null && xFile.xFileExist(v.ToString()));
        }
    }
}
