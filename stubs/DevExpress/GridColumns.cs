// Stand-in for the DevExpress grid's columns and summary items (see README.md): a column names a field of the
// grid's rows and says how and where it is shown.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid {
    public partial class GridSummaryItem {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat) { SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat; }
        public SummaryItemType SummaryType { get; set; }
        public string FieldName { get; set; }
        public string DisplayFormat { get; set; }
        public object Tag { get; set; }
        internal GridView View;
        /// <summary>The summary of the field over the view's rows.</summary>
        public object SummaryValue {
            get {
                if (View == null || string.IsNullOrEmpty(FieldName)) return null;
                var values = Enumerable.Range(0, View.RowCount).Select(h => View.GetRowCellValue(h, FieldName)).ToList();
                var nums = values.Where(v => v != null && !(v is DBNull)).ToList();
                switch (SummaryType) {
                    case SummaryItemType.Count: return nums.Count;
                    case SummaryItemType.Sum: return nums.Sum(v => Convert.ToDecimal(v));
                    case SummaryItemType.Average: return nums.Count == 0 ? (object)null : nums.Average(v => Convert.ToDecimal(v));
                    case SummaryItemType.Min: return nums.Count == 0 ? null : nums.Min();
                    case SummaryItemType.Max: return nums.Count == 0 ? null : nums.Max();
                    default: return null;
                }
            }
        }
        public string SummaryText => SummaryValue == null ? "" : string.Format(string.IsNullOrEmpty(DisplayFormat) ? "{0}" : DisplayFormat, SummaryValue);
    }

    public partial class GridColumnSummaryItem : GridSummaryItem {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType) { SummaryType = summaryType; }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat) : base(summaryType, fieldName, displayFormat) { }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat, object tag) : base(summaryType, fieldName, displayFormat) { Tag = tag; }
    }

    public partial class GridGroupSummaryItem : GridSummaryItem {
        public GridGroupSummaryItem() { }
        public GridGroupSummaryItem(SummaryItemType summaryType, string fieldName, Columns.GridColumn showInGroupColumnFooter, string displayFormat) : base(summaryType, fieldName, displayFormat) { }
    }

    public partial class GridColumnSummaryItemCollection : Collection<GridSummaryItem> {
        readonly Columns.GridColumn column;
        internal GridColumnSummaryItemCollection(Columns.GridColumn column) { this.column = column; }
        public void AddRange(GridSummaryItem[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, GridSummaryItem item) {
            if (string.IsNullOrEmpty(item.FieldName)) item.FieldName = column.FieldName;
            item.View = column.View;
            base.InsertItem(index, item);
        }
    }
}

namespace DevExpress.XtraGrid.Columns {
    public partial class OptionsColumn {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public DefaultBoolean AllowGroup { get; set; }
        public bool AllowIncrementalSearch { get; set; } = true;
        public DefaultBoolean AllowMerge { get; set; }
        public bool AllowMove { get; set; } = true;
        public bool AllowShowHide { get; set; } = true;
        public bool AllowSize { get; set; } = true;
        public DefaultBoolean AllowSort { get; set; }
        public bool FixedWidth { get; set; }
        public bool ReadOnly { get; set; }
        public bool ShowCaption { get; set; } = true;
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool ShowInExpressionEditor { get; set; } = true;
        public bool TabStop { get; set; } = true;
    }

    public partial class OptionsColumnFilter {
        public bool AllowAutoFilter { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
        public FilterPopupMode FilterPopupMode { get; set; }
    }

    /// <summary>One column of a grid view: the field it shows, its caption, place, width, format and editor.</summary>
    public partial class GridColumn : Component {
        public GridColumn() { Summary = new GridColumnSummaryItemCollection(this); }
        internal GridView View;
        internal int visibleIndex = -1;
        string fieldName = "", caption = "";
        int width = 75;
        ColumnSortOrder sortOrder;
        int groupIndex = -1;

        public string Name { get; set; } = "";
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; View?.LayoutColumns(); } }
        public string Caption { get => caption; set { caption = value ?? ""; View?.LayoutColumns(); } }
        public string GetCaption() => caption.Length > 0 ? caption : fieldName;
        public string CustomizationCaption { get; set; } = "";
        public string ToolTip { get; set; } = "";
        public string Description { get; set; } = "";
        public object Tag { get; set; }
        public int Width { get => width; set { width = value; View?.LayoutColumns(); } }
        public int MinWidth { get; set; } = 20;
        public int MaxWidth { get; set; }
        public int AbsoluteIndex => View == null ? -1 : View.Columns.IndexOf(this);
        public int ColumnHandle => AbsoluteIndex;
        public bool Visible {
            get => visibleIndex >= 0;
            set {
                if (value == Visible) return;
                if (View == null) visibleIndex = value ? int.MaxValue : -1;
                else View.MoveColumn(this, value ? int.MaxValue : -1);
            }
        }
        public int VisibleIndex {
            get => visibleIndex == int.MaxValue ? 0 : visibleIndex;
            set { if (View == null) visibleIndex = value; else View.MoveColumn(this, value); }
        }
        public ColumnSortOrder SortOrder { get => sortOrder; set { sortOrder = value; View?.ApplySort(); } }
        public int SortIndex { get; set; } = -1;
        public ColumnSortMode SortMode { get; set; }
        public int GroupIndex { get => groupIndex; set { groupIndex = value; View?.LayoutColumns(); View?.ApplySort(); } }
        public FixedStyle Fixed { get; set; }
        public ColumnFilterMode FilterMode { get; set; }
        public UnboundColumnType UnboundType { get; set; }
        public string UnboundExpression { get; set; } = "";
        RepositoryItem columnEdit;
        public RepositoryItem ColumnEdit { get => columnEdit; set { columnEdit = value; View?.LayoutColumns(); } }
        public RepositoryItem RealColumnEdit => ColumnEdit;
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public Views.Base.ShowButtonModeEnum ShowButtonMode { get; set; }
        public GridColumnSummaryItemCollection Summary { get; }
        public GridSummaryItem SummaryItem => Summary.Count > 0 ? Summary[0] : null;
        public string FilterString { get; set; } = "";
        public bool ReadOnly => OptionsColumn.ReadOnly;
        public Type ColumnType => View?.FieldType(fieldName) ?? typeof(object);
        public void BestFit() => View?.BestFit(this);
        public override string ToString() => GetCaption();
    }

    public partial class GridColumnCollection : Collection<GridColumn> {
        internal readonly GridView View;
        public GridColumnCollection(GridView view) { View = view; }
        /// <summary>The column showing the field (or, failing that, the column of that name).</summary>
        public GridColumn this[string fieldName] =>
            this.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            ?? this.FirstOrDefault(c => string.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase));
        public GridColumn ColumnByFieldName(string fieldName) => this.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase));
        public GridColumn ColumnByName(string name) => this.FirstOrDefault(c => string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase));
        public void AddRange(GridColumn[] columns) { foreach (var c in columns) Add(c); }
        public GridColumn AddField(string fieldName) { var c = new GridColumn { FieldName = fieldName }; Add(c); return c; }
        public GridColumn AddVisible(string fieldName) { var c = AddField(fieldName); c.Visible = true; return c; }
        public GridColumn AddVisible(string fieldName, string caption) { var c = AddVisible(fieldName); c.Caption = caption; return c; }
        protected override void InsertItem(int index, GridColumn item) {
            base.InsertItem(index, item);
            item.View = View;
            foreach (var s in item.Summary) s.View = View;
            View.ColumnAdded(item);
        }
        protected override void RemoveItem(int index) {
            var c = this[index];
            View.MoveColumn(c, -1);
            base.RemoveItem(index);
            c.View = null;
            View.LayoutColumns();
        }
        protected override void ClearItems() {
            foreach (var c in this) { c.View = null; }
            base.ClearItems();
            View.ColumnsCleared();
        }
    }
}
