using DevExpress.Utils.Menu;
using DevExpress.XtraGrid.Views.Grid;
using System;
using System.Collections.Generic;
using System.Linq;

namespace Xtenssions
{
    /// <summary>
    /// Bookmarks of a grid view's rows, kept by the row's keyFieldName value (by row handle when no
    /// key field is given). The column header menu gets "Add Bookmark" (the focused row) and a
    /// "Bookmarks" list whose items focus their row again. A bookmark's caption is captionFormat
    /// filled with the row's captionFields values (the values joined by spaces without a format,
    /// the key without caption fields).
    /// </summary>
    public class xGridViewBookmarks
    {
        readonly GridView _View;
        readonly string _KeyFieldName, _CaptionFormat;
        readonly string[] _CaptionFields;
        readonly List<KeyValuePair<object, string>> _Bookmarks = new List<KeyValuePair<object, string>>();

        public xGridViewBookmarks(GridView gv, string keyFieldName, string[] captionFields, string captionFormat)
        {
            _View = gv;
            _KeyFieldName = keyFieldName ?? "";
            _CaptionFields = captionFields ?? new string[0];
            _CaptionFormat = captionFormat ?? "";
            gv.PopupMenuShowing += OnShowMenu;
        }

        object KeyOf(int rowHandle)
        {
            return _KeyFieldName.Length == 0 ? rowHandle : _View.GetRowCellValue(rowHandle, _KeyFieldName);
        }

        void AddBookmark(int rowHandle)
        {
            if (rowHandle < 0 || rowHandle >= _View.RowCount) return;
            object key = KeyOf(rowHandle);
            object[] values = _CaptionFields.Select(f => _View.GetRowCellValue(rowHandle, f)).ToArray();
            string caption = _CaptionFormat.Length > 0 ? string.Format(_CaptionFormat, values) : values.Length > 0 ? string.Join(" ", values) : Convert.ToString(key);
            _Bookmarks.RemoveAll(b => Equals(b.Key, key));
            _Bookmarks.Add(new KeyValuePair<object, string>(key, caption));
        }

        void GoTo(object key)
        {
            for (int h = 0; h < _View.RowCount; h++)
                if (Equals(KeyOf(h), key)) { _View.FocusedRowHandle = h; return; }
        }

        void OnShowMenu(object sender, PopupMenuShowingEventArgs e)
        {
            if (e.Menu == null) return;
            e.Menu.Items.Add(new DXMenuItem("Add Bookmark", (s, a) => AddBookmark(_View.FocusedRowHandle)) { BeginGroup = true });
            var list = new DXSubMenuItem("Bookmarks") { Enabled = _Bookmarks.Count > 0 };
            foreach (var b in _Bookmarks)
            {
                object key = b.Key;
                list.Items.Add(new DXMenuItem(b.Value, (s, a) => GoTo(key)));
            }
            e.Menu.Items.Add(list);
        }
    }
}
