// Stand-in for DevExpress.Data and DevExpress.Data.Filtering: the enums the program names, the data
// controller switch it sets at start, and a filter criteria holder; plus the display-name attribute.
using System;

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }
    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }

    public class CurrencyDataController
    {
        public static bool DisableThreadingProblemsDetection { get; set; }
    }
}

namespace DevExpress.Data.Filtering
{
    /// <summary>A filter criteria, kept as its text.</summary>
    public class CriteriaOperator
    {
        protected CriteriaOperator(string text) { Text = text; }
        public string Text { get; }
        public static CriteriaOperator Parse(string criteria, params object[] parameters)
            => string.IsNullOrEmpty(criteria) ? null : new CriteriaOperator(criteria);
        public override string ToString() => Text;
    }
}

namespace System.ComponentModel
{
    public class DXDisplayNameAttribute : DisplayNameAttribute
    {
        public DXDisplayNameAttribute(Type resourceFinder, string resourceName) : base(resourceName) { }
        public static bool UseResourceManager { get; set; } = true;
    }
}
