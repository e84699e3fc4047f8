// Stand-in for DevExpress.Data (see README.md): summary and column kinds, selection change arguments.
using System;
using System.ComponentModel;

namespace DevExpress.Data {
    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }
    public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum SummaryMode { AllRows, Selection, Mixed }
    public enum CustomSummaryProcess { Start, Calculate, Finalize }

    public partial class SelectionChangedEventArgs : EventArgs {
        public SelectionChangedEventArgs() : this(CollectionChangeAction.Refresh, int.MinValue) { }
        public SelectionChangedEventArgs(CollectionChangeAction action, int controllerRow) { Action = action; ControllerRow = controllerRow; }
        public CollectionChangeAction Action { get; }
        public int ControllerRow { get; }
    }
    public delegate void SelectionChangedEventHandler(object sender, SelectionChangedEventArgs e);
}

namespace DevExpress.Data.Filtering {
    /// <summary>A filter criterion kept as its text (the grid reads the text).</summary>
    public partial class CriteriaOperator {
        public CriteriaOperator() { }
        protected CriteriaOperator(string text) { Text = text; }
        public string Text { get; protected set; } = "";
        public static CriteriaOperator Parse(string criteria, params object[] parameters) => new CriteriaOperator(criteria ?? "");
        public static string ToString(CriteriaOperator criteria) => criteria?.Text ?? "";
        public override string ToString() => Text;
    }
}
