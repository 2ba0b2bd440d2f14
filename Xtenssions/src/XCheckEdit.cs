using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using System;
using System.Windows.Forms;

/// <summary>
/// Check editors that store numbers instead of booleans.
/// </summary>
public static class XCheckEdit
    {
        /// <summary>
        /// CheckEdit представленный цифрами, а не hz-pochemu, ibo nefig
        /// </summary>
        public static void xNum(this RepositoryItemCheckEdit ed)
        {
            // Null values show as unchecked rather than indeterminate.
            ed.NullStyle = StyleIndeterminate.Unchecked;
            // These are boxed ints, so a bound field of another numeric type such as short or
            // decimal does not compare equal. Use xNum<T> for those types.
            ed.ValueChecked = 1;
            ed.ValueUnchecked = 0;
        }

        /// <summary>
        /// CheckEdit представленный цифрами, а не hz-pochemu, ibo nefig
        /// </summary>
        public static void xNum(this CheckEdit ed)
        {
            xNum(ed.Properties);
        }

       /// <param name="ValueChecked">По умолчанию 1</param>
       /// <param name="ValueUnChecked">По умолчанию 0</param>
        public static void xNum<T>(this RepositoryItemCheckEdit ed, object ValueChecked=null, object ValueUnChecked=null)
        {
            // Null arguments fall back to 1 and 0 before conversion to T.
            if (ValueChecked == null)
            {
                ValueChecked = 1;
            }
            if (ValueUnChecked == null)
            {
                ValueUnChecked = 0;
            }
            ed.NullStyle = StyleIndeterminate.Unchecked;
            // ChangeType converts to T's type code, so xNum<short>() stores boxed shorts. A value
            // that cannot convert to T throws here.
            ed.ValueChecked = Convert.ChangeType(ValueChecked, Type.GetTypeCode(typeof(T)));
            ed.ValueUnchecked = Convert.ChangeType(ValueUnChecked, Type.GetTypeCode(typeof(T)));
        }

        public static void xNum<T>(this CheckEdit ed, object ValueChecked = null, object ValueUnChecked = null)
        {
            xNum<T>(ed.Properties, ValueChecked, ValueUnChecked);
        }

        /// <summary>
        /// Set CheckColum without text. Column width is set to header width.
        /// </summary>
        /// <param name="col">Exists DevExpress.XtraGrid.Columns.GridColumn</param>
        /// <param name="ValueChecked">default 1</param> 
        /// <param name="ValueUnChecked">default 0</param>
        /// <returns>RepossitoryItemCheckEdit, xHook ValueChanged here:) </returns>
        public static RepositoryItemCheckEdit xBinary<T>(this GridColumn col, object ValueChecked = null, object ValueUnChecked = null)
        {
            
            if (ValueChecked == null)
            {
                ValueChecked = 1;
            }
            if (ValueUnChecked == null)
            {
                ValueUnChecked = 0;
            }
            RepositoryItemCheckEdit cw = new RepositoryItemCheckEdit();
            xNum<T>(cw, ValueChecked, ValueUnChecked);
            // Column width is the caption's text width plus 14 px. Example: a 40 px caption gives
            // 54. The column must belong to a view attached to a GridControl.
            col.Resize((int)col.View.GridControl.CreateGraphics().MeasureString(col.Caption, col.AppearanceHeader.Font).Width + 14);
            // FixedWidth keeps auto-width layout from stretching the check column.
            col.OptionsColumn.FixedWidth = true;
            col.ColumnEdit = cw;
            return cw;
        }

        /// <summary>
        /// Set CheckColum without text. Column width is set to header width.
        /// </summary>
        /// <param name="col">Exists DevExpress.XtraGrid.Columns.GridColumn</param>        
        /// <returns>RepossitoryItemCheckEdit, xHook ValueChanged here:) </returns>
        public static RepositoryItemCheckEdit xBinary(this GridColumn col)
        {            
            // Same as xBinary<int> with checked 1 and unchecked 0.
            return xBinary<int>(col, 1, 0);
        }


    }
