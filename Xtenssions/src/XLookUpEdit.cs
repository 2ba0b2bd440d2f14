/*
 * Extension methods that set up DevExpress lookup editors as plain single-column drop-downs and
 * fill them from a BindingSource, a delimited key/value string or an enum type. Each LookUpEdit
 * overload forwards to its Properties repository item. Each data-loading overload sets
 * DisplayMember and ValueMember before calling the parameterless xSimple, which needs
 * DisplayMember to build its column. The string path parses into a two-column DataTable through
 * xMakeKVDatatable. The enum path builds an int/text DataTable through Enum2DataTable and wraps it
 * in a BindingSource.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using DevExpress.XtraEditors;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using System.Data;

public static class XLookUpEdit
{
    public static void xSimple(this RepositoryItemLookUpEdit ed)
    {
        string dm = ed.DisplayMember;
        // If no existing column shows the display member, the column list is replaced by that
        // single column; otherwise the existing columns are kept unchanged.
        if (ed.Columns.Cast<LookUpColumnInfo>().Where(q => q.FieldName == dm).Count() == 0)
        {

            ed.Columns.Clear();
            ed.Columns.AddRange(new LookUpColumnInfo[] { 
                    new LookUpColumnInfo(ed.DisplayMember)
            });

        }
        ed.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard;
        ed.NullText = "";
        ed.ShowFooter = false;
        ed.ShowHeader = false;
    }

    public static void xSimple(this RepositoryItemLookUpEdit ed, BindingSource bs, string v, string d, bool auto_count = false)
    {
        ed.DataSource = bs;
        ed.DisplayMember = d;
        ed.ValueMember = v;
        ed.xSimple();
        if (auto_count)
        {
            // Sets the visible drop-down row count to the number of items in the source.
            ed.DropDownRows = bs.Count;
        }
    }

    public static void xSimple(this LookUpEdit ed)
    {
        ed.Properties.xSimple();
    }

    public static void xSimple(this LookUpEdit ed, BindingSource bs, string v, string d, bool auto_count = false)
    {
        ed.Properties.xSimple(bs, v, d, auto_count);
    }

    /// <summary>
    /// buat DataTable dari string
    /// untuk kepentingan datasource lookup combo detil simple key-value
    /// </summary>
    /// <param name="str">string "kunci;nilai#kunci;nilai#..."</param>
    /// <returns>DataTable dgn kolom Kunci dan Nilai</returns>
    public static DataTable xMakeKVDatatable(this string str, Type T, char RowSeparator = '#', char ColSeparator = ';')
    {
        DataTable myTable = new DataTable();
        // The key column takes the caller's type so that parsed keys are stored typed; the untyped
        // value column holds strings.
        myTable.Columns.Add("key", T);
        myTable.Columns.Add("value");

        // An empty string returns a table with columns but no rows; a null string throws here.
        if (str.Length == 0) return myTable;

        var hasil = str.Split(RowSeparator);
        string[] drs;
        foreach (var item in hasil)
        {
            drs = item.Split(ColSeparator);
            // Example: "1;Yes#0;No" with int gives the rows (1,"Yes") and (0,"No"). A segment
            // without the column separator, including an empty one left by a trailing '#', throws
            // at drs[1]. Fields after the second are ignored.
            myTable.Rows.Add(Convert.ChangeType(drs[0], T), drs[1]);
        }
        return myTable;
    }

    /// <summary>
    /// Mengisi combo box berdasarkan inputan string
    /// </summary>
    /// <param name="RowSeparator">pemisah antar item kombo, defaultnya hash (#)</param>
    /// <param name="ColSeparator">pemisah nilai tampil (display member) dan value (value member) kombo, defaultnya semicolon (;)</param>
    /// <param name="auto_count">
    /// apakah DropDownRows (banyak item yg ditampilkan dlm 1 tampilan) akan otomatis disesuaikan
    /// denga banyaknya item dlm combo atau mengikuti settingan default (7)
    /// </param>
    /// <returns>gunakan untuk chaining</returns>
    public static RepositoryItemLookUpEdit xSimple<T>(this RepositoryItemLookUpEdit ed, string kvString, char RowSeparator = '#', char ColSeparator = ';', bool auto_count = false)
    {
        var myTable = kvString.xMakeKVDatatable(typeof(T), RowSeparator, ColSeparator);

        if (myTable != null)
        {
            // Columns 1 and 0 are "value" and "key", so the text is displayed and the typed key
            // becomes the edit value.
            ed.DisplayMember = myTable.Columns[1].ColumnName;
            ed.ValueMember = myTable.Columns[0].ColumnName;
            ed.DataSource = myTable;
            ed.xSimple();
            if (auto_count)
            {
                ed.DropDownRows = myTable.Rows.Count;
            }
        }

        return ed;
    }

    public static LookUpEdit xSimple<T>(this LookUpEdit ed, string kvString, char RowSeparator = '#', char ColSeparator = ';', bool auto_count = false)
    {
        ed.Properties.xSimple<T>(kvString, RowSeparator, ColSeparator, auto_count);
        return ed;
    }

    public static DataTable Enum2DataTable(Type enumtype)
    {
        DataTable dt = new DataTable();
        dt.Columns.Add("value", typeof(int));
        dt.Columns.Add("text", typeof(string));
        DataRow _newRow = null;
        var value = Enum.GetValues(enumtype);
        var names = Enum.GetNames(enumtype);
        // GetNames and GetValues return their entries in the same order, so idx pairs each name
        // with its value; Convert.ToInt32 throws for underlying values outside the int range.
        for (int idx = 0; idx <= names.GetUpperBound(0); idx++)
        {
            _newRow = dt.NewRow();
            _newRow.SetField<int>("value", Convert.ToInt32(value.GetValue(idx)) );
            _newRow.SetField<string>("text", names.GetValue(idx).ToString());
            dt.Rows.Add(_newRow);
        }
        return dt;
    }

    public static RepositoryItemLookUpEdit xSimple(this RepositoryItemLookUpEdit ed, Type enumtype, bool auto_count = false)
    {
        // Enum members are shown by name and edit as their int value, e.g. DayOfWeek.Monday
        // displays "Monday" and stores 1.
        ed.xSimple(new BindingSource() { DataSource = Enum2DataTable(enumtype) }, "value", "text",auto_count);
        return ed;
    }

    public static LookUpEdit xSimple(this LookUpEdit ed, Type enumtype, bool auto_count = false)
    {
        ed.Properties.xSimple(enumtype, auto_count);
        return ed;
    }

    public static void xAddColumn(this RepositoryItemLookUpEdit ed, string FieldName, string Caption = "")
    {
        // Adds to the existing columns; a later xSimple call clears them if none of them matches
        // the display member.
        ed.Columns.Add(new LookUpColumnInfo(FieldName, Caption));
    }
    public static void xAddColumn(this LookUpEdit ed, string FieldName, string Caption = "")
    {
        ed.Properties.xAddColumn(FieldName, Caption);
    }
}
