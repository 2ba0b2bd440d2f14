/*
 * Creates an XTreeListColumnRenamer for a TreeList and passes through the Enabled flag, which
 * defaults to true.
 */
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraTreeList;
using System.Data.SqlClient;
using System.Windows;

public static class Xtree
{

    public static Xtenssions.XTreeListColumnRenamer xColumnRenamer(TreeList tr, bool Enabled = true)
    {
        return new Xtenssions.XTreeListColumnRenamer(tr, Enabled);
    }
}
