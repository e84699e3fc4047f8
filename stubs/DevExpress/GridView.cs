// Stand-in for the DevExpress grid views (see README.md): a view holds the columns, shows the bound rows in its
// grid control's DataGridView, answers the row API from those rows and raises its events from the DataGridView's.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.Base {
    /// <summary>A view of a grid control: its name, its control and the control events it passes on.</summary>
    public partial class BaseView : Component, ISupportInitialize {
        GridControl gridControl;
        internal bool Initializing;
        public string Name { get; set; } = "";
        public object Tag { get; set; }
        public string ViewCaption { get; set; } = "";
        public virtual GridControl GridControl {
            get => gridControl;
            set { if (gridControl == value) return; gridControl = value; OnGridControlChanged(); }
        }
        protected virtual void OnGridControlChanged() { }
        public bool IsFocusedView => gridControl != null && gridControl.MainView == this;
        public virtual void BeginInit() { Initializing = true; }
        public virtual void EndInit() { Initializing = false; gridControl?.Bind(); }
        public virtual void LayoutChanged() { gridControl?.Grid.Invalidate(); }
        public virtual void RefreshData() { gridControl?.Bind(); }
        public void Focus() { gridControl?.Grid.Focus(); }
        public void Invalidate() { gridControl?.Grid.Invalidate(); }
        public virtual void BeginUpdate() { }
        public virtual void EndUpdate() { }
        public virtual void BeginDataUpdate() => BeginUpdate();
        public virtual void EndDataUpdate() => EndUpdate();

        public event EventHandler Click, DoubleClick, GotFocus, LostFocus;
        public event MouseEventHandler MouseDown, MouseUp, MouseMove, MouseWheel;
        public event KeyEventHandler KeyDown, KeyUp;
        public event KeyPressEventHandler KeyPress;
        internal void RaiseClick(EventArgs e) => Click?.Invoke(this, e);
        internal void RaiseDoubleClick(EventArgs e) => DoubleClick?.Invoke(this, e);
        internal void RaiseGotFocus(EventArgs e) => GotFocus?.Invoke(this, e);
        internal void RaiseLostFocus(EventArgs e) => LostFocus?.Invoke(this, e);
        internal void RaiseMouseDown(MouseEventArgs e) => MouseDown?.Invoke(this, e);
        internal void RaiseMouseUp(MouseEventArgs e) => MouseUp?.Invoke(this, e);
        internal void RaiseMouseMove(MouseEventArgs e) => MouseMove?.Invoke(this, e);
        internal void RaiseMouseWheel(MouseEventArgs e) => MouseWheel?.Invoke(this, e);
        internal void RaiseKeyDown(KeyEventArgs e) => KeyDown?.Invoke(this, e);
        internal void RaiseKeyUp(KeyEventArgs e) => KeyUp?.Invoke(this, e);
        internal void RaiseKeyPress(KeyPressEventArgs e) => KeyPress?.Invoke(this, e);
    }
}

namespace DevExpress.XtraGrid.Views.Grid {
    using DevExpress.XtraGrid.Views.Base;
    using DevExpress.XtraGrid.Views.Grid.ViewInfo;

    public partial class GridOptionsView {
        public bool AllowCellMerge { get; set; }
        public bool ColumnAutoWidth { get; set; } = true;
        public bool RowAutoHeight { get; set; }
        public bool ShowColumnHeaders { get; set; } = true;
        public bool ShowDetailButtons { get; set; } = true;
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowFooter { get; set; }
        public bool ShowGroupExpandCollapseButtons { get; set; } = true;
        public bool ShowGroupPanel { get; set; } = true;
        public DefaultBoolean ShowHorizontalLines { get; set; }
        public DefaultBoolean ShowVerticalLines { get; set; }
        public bool ShowIndicator { get; set; } = true;
        public bool ShowPreview { get; set; }
        public bool ShowPreviewRowLines { get; set; } = true;
        public bool ShowAutoFilterRow { get; set; }
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public bool ShowBands { get; set; } = true;
    }
    public partial class GridOptionsBehavior {
        public bool AllowAddRows { get; set; } = true;
        public bool AllowDeleteRows { get; set; } = true;
        public bool AllowIncrementalSearch { get; set; }
        public bool AllowPartialRedrawOnScrolling { get; set; } = true;
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AutoPopulateColumns { get; set; } = true;
    }
    public partial class GridOptionsSelection {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool EnableAppearanceHideSelection { get; set; } = true;
        public bool MultiSelect { get; set; }
        public GridMultiSelectMode MultiSelectMode { get; set; }
        public bool UseIndicatorForSelection { get; set; } = true;
    }
    public partial class GridOptionsCustomization {
        public bool AllowBandMoving { get; set; } = true;
        public bool AllowColumnMoving { get; set; } = true;
        public bool AllowColumnResizing { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
        public bool AllowGroup { get; set; } = true;
        public bool AllowQuickHideColumns { get; set; } = true;
        public bool AllowSort { get; set; } = true;
    }
    public partial class GridOptionsMenu {
        public bool EnableColumnMenu { get; set; } = true;
        public bool EnableFooterMenu { get; set; } = true;
        public bool EnableGroupPanelMenu { get; set; } = true;
    }
    public partial class GridOptionsDetail {
        public bool AllowExpandEmptyDetails { get; set; }
        public bool AllowOnlyOneMasterRowExpanded { get; set; }
        public bool EnableMasterViewMode { get; set; } = true;
    }
    public partial class GridOptionsPrint {
        public bool PrintHeader { get; set; } = true;
        public bool PrintFooter { get; set; } = true;
        public bool AutoWidth { get; set; } = true;
    }

    public partial class GridViewAppearances {
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject BandPanel { get; } = new AppearanceObject();
        public AppearanceObject ViewCaption { get; } = new AppearanceObject();
    }

    public partial class GridColumnReadOnlyCollection : ReadOnlyCollection<GridColumn> {
        public GridColumnReadOnlyCollection(IList<GridColumn> list) : base(list) { }
    }

    /// <summary>
    /// The grid view. A row handle is the row's place in the shown (sorted, filtered) rows, which are the rows of
    /// the BindingSource the DataGridView shows.
    /// </summary>
    public partial class GridView : BaseView {
        public GridView() { Columns = new GridColumnCollection(this); }
        public GridView(GridControl grid) : this() { GridControl = grid; }

        readonly List<GridColumn> visibleOrder = new List<GridColumn>();
        readonly Dictionary<object, Dictionary<string, object>> unbound = new Dictionary<object, Dictionary<string, object>>();
        BindingSource bs;
        PropertyDescriptorCollection props;
        Dictionary<object, int> sourceIndex;
        int focusedRow = GridControl.InvalidRowHandle;
        GridColumn focusedColumn;
        DataGridView hooked;
        int updating;
        internal bool Building;
        string filter = "";

        public GridColumnCollection Columns { get; }
        public GridColumnReadOnlyCollection VisibleColumns => new GridColumnReadOnlyCollection(visibleOrder.ToList());
        public GridColumnReadOnlyCollection SortedColumns =>
            new GridColumnReadOnlyCollection(Columns.Where(c => c.SortOrder != ColumnSortOrder.None).OrderBy(c => c.SortIndex).ToList());
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
        public GridOptionsDetail OptionsDetail { get; } = new GridOptionsDetail();
        public GridOptionsPrint OptionsPrint { get; } = new GridOptionsPrint();
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public GridViewAppearances AppearancePrint { get; } = new GridViewAppearances();
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public ScrollVisibility VertScrollVisibility { get; set; } = ScrollVisibility.Auto;
        public ScrollVisibility HorzScrollVisibility { get; set; } = ScrollVisibility.Auto;
        public string PreviewFieldName { get; set; } = "";
        public int PreviewLineCount { get; set; } = -1;
        public int GroupCount => Columns.Count(c => c.GroupIndex >= 0);
        public string GroupPanelText { get; set; } = "";
        public XtraTab.TabHeaderLocation DetailTabHeaderLocation { get; set; }

        DataGridView Dgv => GridControl?.Grid;
        bool Shown => GridControl != null && GridControl.MainView == this && !Initializing && !GridControl.Initializing;

        protected override void OnGridControlChanged() { if (GridControl?.MainView == this) GridControl.Bind(); }

        // ---- columns and their layout in the DataGridView ----

        internal Type FieldType(string field) => props?.Find(field, true)?.PropertyType;

        internal void ColumnAdded(GridColumn c) {
            int i = c.visibleIndex; c.visibleIndex = -1;
            if (i >= 0) MoveColumn(c, i); else LayoutColumns();
        }
        internal void ColumnsCleared() { visibleOrder.Clear(); if (!Columns.Contains(focusedColumn)) focusedColumn = null; LayoutColumns(); }

        /// <summary>Shows the column at the given visible place (past the end: last), or hides it (negative).</summary>
        internal void MoveColumn(GridColumn c, int index) {
            visibleOrder.Remove(c); c.visibleIndex = -1;
            if (index >= 0) visibleOrder.Insert(Math.Min(index, visibleOrder.Count), c);
            for (int i = 0; i < visibleOrder.Count; i++) visibleOrder[i].visibleIndex = i;
            LayoutColumns();
        }

        /// <summary>The shown columns in shown order: visible, ungrouped columns (banded views order them by band).</summary>
        internal virtual List<GridColumn> ShownColumns() => visibleOrder.Where(c => c.GroupIndex < 0).ToList();
        internal virtual string HeaderText(GridColumn c) => c.OptionsColumn.ShowCaption ? c.GetCaption() : "";

        public override void BeginUpdate() { updating++; }
        public override void EndUpdate() { if (updating > 0) updating--; if (updating == 0) LayoutColumns(); }

        internal void LayoutColumns() {
            var dgv = Dgv;
            if (!Shown || updating > 0 || Building) return;
            Building = true;
            try {
                var keep = dgv.CurrentCell != null ? dgv.CurrentCell.RowIndex : -1;
                dgv.Columns.Clear();
                var shown = ShownColumns();
                float scale = Math.Min(1f, 60000f / Math.Max(1, shown.Sum(c => Math.Max(1, c.Width))));
                foreach (var c in shown) {
                    var t = FieldType(c.FieldName);
                    DataGridViewColumn col = t == typeof(bool) || t == typeof(bool?) || c.ColumnEdit is RepositoryItemCheckEdit
                        ? (DataGridViewColumn)new DataGridViewCheckBoxColumn { CellTemplate = new GridCheckCell() } : new DataGridViewTextBoxColumn();
                    col.Tag = c;
                    col.Name = c.Name.Length > 0 ? c.Name : c.FieldName;
                    col.HeaderText = HeaderText(c);
                    if (t != null) col.DataPropertyName = c.FieldName;
                    col.Width = Math.Max(c.Width, 5);
                    col.FillWeight = Math.Max(1, c.Width) * scale;
                    col.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, col.Width));
                    col.Frozen = c.Fixed == FixedStyle.Left;
                    col.ReadOnly = !CanEdit(c);
                    col.SortMode = c.OptionsColumn.AllowSort != DefaultBoolean.False && OptionsCustomization.AllowSort && t != null
                        ? DataGridViewColumnSortMode.Programmatic : DataGridViewColumnSortMode.NotSortable;
                    col.ToolTipText = c.ToolTip;
                    if (!(col is DataGridViewCheckBoxColumn)) { col.DefaultCellStyle.NullValue = ""; col.DefaultCellStyle.DataSourceNullValue = DBNull.Value; }
                    if (!c.AppearanceCell.BackColor.IsEmpty) col.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor;
                    if (!c.AppearanceCell.ForeColor.IsEmpty) col.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor;
                    dgv.Columns.Add(col);
                }
                dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders;
                if (dgv.Columns.Cast<DataGridViewColumn>().Any(c => c.HeaderText.Contains("\n"))) {
                    dgv.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True;
                    dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
                    dgv.ColumnHeadersHeight = 2 * dgv.Font.Height + 8;
                }
                dgv.RowHeadersVisible = OptionsView.ShowIndicator;
                dgv.AutoSizeColumnsMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
                dgv.AutoSizeRowsMode = OptionsView.RowAutoHeight ? DataGridViewAutoSizeRowsMode.AllCells : DataGridViewAutoSizeRowsMode.None;
                if (OptionsView.RowAutoHeight) dgv.DefaultCellStyle.WrapMode = DataGridViewTriState.True;
                dgv.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving;
                dgv.MultiSelect = OptionsSelection.MultiSelect;
                dgv.SelectionMode = OptionsSelection.MultiSelectMode == GridMultiSelectMode.CellSelect ? DataGridViewSelectionMode.CellSelect : DataGridViewSelectionMode.FullRowSelect;
                dgv.ReadOnly = !OptionsBehavior.Editable || OptionsBehavior.ReadOnly;
                dgv.ScrollBars = VertScrollVisibility == ScrollVisibility.Never ? ScrollBars.Horizontal : ScrollBars.Both;
                if (!Appearance.Row.BackColor.IsEmpty) dgv.DefaultCellStyle.BackColor = Appearance.Row.BackColor;
                // a transparent empty area shows the panel behind it (a transparent background is never painted by Mono, leaving old rows on screen)
                if (!Appearance.Empty.BackColor.IsEmpty) dgv.BackgroundColor = Appearance.Empty.BackColor.A == 0 ? SystemColors.Control : Appearance.Empty.BackColor;
                if (!Appearance.SelectedRow.BackColor.IsEmpty) dgv.DefaultCellStyle.SelectionBackColor = Appearance.SelectedRow.BackColor;
                if (!Appearance.SelectedRow.ForeColor.IsEmpty) dgv.DefaultCellStyle.SelectionForeColor = Appearance.SelectedRow.ForeColor;
                if (!Appearance.HorzLine.BackColor.IsEmpty) dgv.GridColor = Appearance.HorzLine.BackColor;
                if (OptionsView.ShowHorizontalLines == DefaultBoolean.False) dgv.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical;
                previewHeight = OptionsView.ShowPreview ? Math.Max(1, PreviewLineCount) * dgv.Font.Height + 4 : 0;
                dgv.RowTemplate.DividerHeight = previewHeight;
                dgv.RowTemplate.Height = (rowHeight > 0 ? rowHeight : dgv.Font.Height + 9) + previewHeight;
                if (columnPanelRowHeight > 0) { dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing; dgv.ColumnHeadersHeight = columnPanelRowHeight; }
                GridControl.Footer.Visible = OptionsView.ShowFooter;
                GridControl.Footer.Invalidate();
                ShowSortGlyphs();
                if (keep >= 0 && keep < dgv.Rows.Count) SetCurrentCell(keep);
            } finally { Building = false; }
        }

        bool CanEdit(GridColumn c) => OptionsBehavior.Editable && !OptionsBehavior.ReadOnly && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly;

        internal GridColumn ColumnOf(int dgvColumnIndex) =>
            dgvColumnIndex >= 0 && dgvColumnIndex < Dgv.Columns.Count ? Dgv.Columns[dgvColumnIndex].Tag as GridColumn : null;
        internal int DgvIndexOf(GridColumn c) {
            if (Dgv == null || c == null) return -1;
            foreach (DataGridViewColumn col in Dgv.Columns) if (col.Tag == c) return col.Index;
            return -1;
        }

        /// <summary>Widens the column to its caption and the shown texts of its rows.</summary>
        internal void BestFit(GridColumn c) {
            var font = Dgv?.Font ?? Control.DefaultFont;
            int w = TextRenderer.MeasureText(c.GetCaption(), font).Width;
            for (int h = 0; h < RowCount; h++) w = Math.Max(w, TextRenderer.MeasureText(GetRowCellDisplayText(h, c), font).Width);
            c.Width = Math.Max(c.MinWidth, w + 12);
        }
        public void BestFitColumns() { BeginUpdate(); foreach (var c in visibleOrder) BestFit(c); EndUpdate(); }

        /// <summary>Columns for every field of the data source.</summary>
        public void PopulateColumns() {
            if (props == null) BindSource();
            if (props == null) return;
            BeginUpdate();
            Columns.Clear();
            foreach (PropertyDescriptor p in props) {
                if (typeof(IList).IsAssignableFrom(p.PropertyType)) continue;
                var c = new GridColumn { FieldName = p.Name, Caption = p.DisplayName, Name = "col" + p.Name };
                Columns.Add(c);
                c.Visible = true;
            }
            EndUpdate();
        }

        /// <summary>Takes over the other view's columns and options (its events when asked).</summary>
        public void Assign(BaseView v, bool copyEvents) {
            var g = v as GridView; if (g == null) return;
            BeginUpdate();
            Columns.Clear();
            foreach (var s in g.Columns) {
                var c = new GridColumn { Name = s.Name, FieldName = s.FieldName, Caption = s.Caption, Width = s.Width, ColumnEdit = s.ColumnEdit, Tag = s.Tag, UnboundType = s.UnboundType };
                c.DisplayFormat.FormatType = s.DisplayFormat.FormatType; c.DisplayFormat.FormatString = s.DisplayFormat.FormatString;
                c.OptionsColumn.ShowInExpressionEditor = s.OptionsColumn.ShowInExpressionEditor;
                Columns.Add(c);
            }
            foreach (var s in g.visibleOrder) Columns[g.Columns.IndexOf(s)].Visible = true;
            Name = g.Name;
            OptionsView.ColumnAutoWidth = g.OptionsView.ColumnAutoWidth; OptionsView.ShowIndicator = g.OptionsView.ShowIndicator;
            ActiveFilterString = g.ActiveFilterString;
            if (copyEvents) {
                CustomColumnDisplayText += (s, e) => g.CustomColumnDisplayText?.Invoke(s, e);
                RowCellStyle += (s, e) => g.RowCellStyle?.Invoke(s, e);
            }
            EndUpdate();
        }

        // ---- data ----

        void BindSource() {
            if (bs != null) bs.ListChanged -= OnListChanged;
            var src = GridControl?.DataSource;
            var member = GridControl?.DataMember ?? "";
            if (src == null) bs = null;
            else if (src is BindingSource b) bs = b;
            else if (src is DataTable t) bs = new BindingSource(new DataView(t), "");
            else if (src is DataSet ds && member.Length > 0) bs = new BindingSource(new DataView(ds.Tables[member]), "");
            else bs = new BindingSource(src, member);
            props = bs?.GetItemProperties(null);
            sourceIndex = null; handleOfSource = null;
            unbound.Clear();
            if (bs != null) bs.ListChanged += OnListChanged;
        }

        void OnListChanged(object sender, ListChangedEventArgs e) {
            sourceIndex = null; handleOfSource = null;
            if (e.ListChangedType == ListChangedType.PropertyDescriptorChanged) props = bs.GetItemProperties(null);
            if (focusedRow >= RowCount) SetFocusedRow(RowCount - 1, true);
            else if (focusedRow == GridControl.InvalidRowHandle && RowCount > 0 && e.ListChangedType != ListChangedType.ItemDeleted) SetFocusedRow(0, true);
        }

        /// <summary>Binds the grid control's data source and shows it.</summary>
        internal void Bind() {
            if (!Shown) return;
            Hook();
            BindSource();
            if (Columns.Count == 0 && props != null && OptionsBehavior.AutoPopulateColumns) PopulateColumns();
            ApplyFilter();
            ApplySort();
            Building = true;
            Dgv.DataSource = null;
            Building = false;
            LayoutColumns();
            Building = true;
            try { Dgv.DataSource = bs; } finally { Building = false; }
            SetFocusedRow(RowCount > 0 ? 0 : GridControl.InvalidRowHandle, true);
        }

        public override void RefreshData() { if (bs == null || bs.DataSource == null) GridControl?.Bind(); else { bs.ResetBindings(false); Dgv?.Invalidate(); } }
        public void RefreshRow(int rowHandle) { if (IsDataRow(rowHandle) && Dgv != null && rowHandle < Dgv.Rows.Count) Dgv.InvalidateRow(rowHandle); }
        public override void LayoutChanged() { LayoutColumns(); base.LayoutChanged(); }

        public int RowCount => bs?.Count ?? 0;
        public int DataRowCount => RowCount;
        public bool IsDataRow(int rowHandle) => rowHandle >= 0 && rowHandle < RowCount;
        public bool IsValidRowHandle(int rowHandle) => IsDataRow(rowHandle);
        public bool IsGroupRow(int rowHandle) => false;
        public bool IsNewItemRow(int rowHandle) => rowHandle == GridControl.NewItemRowHandle;
        public bool IsFilterRow(int rowHandle) => rowHandle == GridControl.AutoFilterRowHandle;
        public bool IsLastRow => focusedRow == RowCount - 1;
        public bool IsFirstRow => focusedRow == 0;

        public object GetRow(int rowHandle) => IsDataRow(rowHandle) ? bs[rowHandle] : null;
        public object GetFocusedRow() => GetRow(focusedRow);
        public DataRow GetDataRow(int rowHandle) => (GetRow(rowHandle) as DataRowView)?.Row;
        public DataRow GetFocusedDataRow() => GetDataRow(focusedRow);
        static object Key(object item) => item is DataRowView drv ? drv.Row : item;

        /// <summary>Keeps the focus on the same record after the rows were sorted or filtered.</summary>
        void FocusItem(object key) {
            for (int h = 0; key != null && h < RowCount; h++) if (Equals(Key(bs[h]), key)) { SetFocusedRow(h, false); return; }
            SetFocusedRow(focusedRow, false);
        }

        /// <summary>The row's index in the data source's own order.</summary>
        public int GetDataSourceRowIndex(int rowHandle) {
            var item = GetRow(rowHandle);
            if (item == null) return -1;
            if (sourceIndex == null) {
                sourceIndex = new Dictionary<object, int>();
                IList list = bs.List;
                if (bs.DataSource is DataView dv && dv.Table != null && !(GridControl.DataSource is DataView)) list = dv.Table.DefaultView;
                else if (GridControl.DataSource is IListSource ls && !(GridControl.DataSource is BindingSource)) list = ls.GetList();
                for (int i = 0; i < list.Count; i++) { var k = Key(list[i]); if (!sourceIndex.ContainsKey(k)) sourceIndex[k] = i; }
            }
            return sourceIndex.TryGetValue(Key(item), out var idx) ? idx : rowHandle;
        }
        public int GetRowHandle(int dataSourceIndex) {
            if (handleOfSource == null) {
                handleOfSource = new Dictionary<int, int>();
                for (int h = 0; h < RowCount; h++) { int i = GetDataSourceRowIndex(h); if (!handleOfSource.ContainsKey(i)) handleOfSource[i] = h; }
            }
            return handleOfSource.TryGetValue(dataSourceIndex, out var handle) ? handle : GridControl.InvalidRowHandle;
        }
        Dictionary<int, int> handleOfSource;
        public int GetVisibleIndex(int rowHandle) => rowHandle;
        public int GetVisibleRowHandle(int rowVisibleIndex) => IsDataRow(rowVisibleIndex) ? rowVisibleIndex : GridControl.InvalidRowHandle;

        public object GetRowCellValue(int rowHandle, GridColumn column) => column == null ? null : CellValue(rowHandle, column.FieldName, column);
        public object GetRowCellValue(int rowHandle, string fieldName) => CellValue(rowHandle, fieldName, Columns.ColumnByFieldName(fieldName));
        public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(focusedRow, column);
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(focusedRow, fieldName);
        public object GetFocusedValue() => GetFocusedRowCellValue(FocusedColumn);
        public object FocusedValue => GetFocusedValue();

        object CellValue(int rowHandle, string field, GridColumn column) {
            var item = GetRow(rowHandle);
            if (item == null) return null;
            var pd = props?.Find(field ?? "", true);
            if (pd != null) return pd.GetValue(item);
            unbound.TryGetValue(Key(item), out var values);
            object v = null;
            values?.TryGetValue(field ?? "", out v);
            if (column != null && CustomUnboundColumnData != null) {
                var e = new CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), item, v, true);
                CustomUnboundColumnData(this, e);
                v = e.Value;
            }
            return v;
        }

        public void SetRowCellValue(int rowHandle, GridColumn column, object value) { if (column != null) SetCellValue(rowHandle, column.FieldName, column, value); }
        public void SetRowCellValue(int rowHandle, string fieldName, object value) => SetCellValue(rowHandle, fieldName, Columns.ColumnByFieldName(fieldName), value);
        public void SetFocusedRowCellValue(GridColumn column, object value) => SetRowCellValue(focusedRow, column, value);
        public void SetFocusedRowCellValue(string fieldName, object value) => SetRowCellValue(focusedRow, fieldName, value);
        public void SetFocusedValue(object value) => SetFocusedRowCellValue(FocusedColumn, value);

        int cellSets;
        void SetCellValue(int rowHandle, string field, GridColumn column, object value) {
            cellSets++;
            var item = GetRow(rowHandle);
            if (item == null) return;
            DropEdit(rowHandle, field ?? "");
            var pd = props?.Find(field ?? "", true);
            // a value the row's column cannot hold ("" in a date column) is refused by the row: the cell keeps its value
            if (item is DataRowView drv && drv.Row.Table.Columns.Contains(field))
                try { drv.Row[field] = value ?? DBNull.Value; } catch (ArgumentException) { return; }
            else if (pd != null) pd.SetValue(item, ConvertTo(value, pd.PropertyType));
            else {
                var k = Key(item);
                if (!unbound.TryGetValue(k, out var values)) unbound[k] = values = new Dictionary<string, object>();
                values[field ?? ""] = value;
                if (column != null) CustomUnboundColumnData?.Invoke(this, new CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), item, value, false));
            }
            RefreshRow(rowHandle);
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
        }

        static object ConvertTo(object value, Type t) {
            if (value == null || value is DBNull) return t.IsValueType && Nullable.GetUnderlyingType(t) == null ? Activator.CreateInstance(t) : null;
            var u = Nullable.GetUnderlyingType(t) ?? t;
            if (u.IsInstanceOfType(value) || !(value is IConvertible)) return value;
            return u.IsEnum ? Enum.ToObject(u, value) : Convert.ChangeType(value, u);
        }

        /// <summary>The cell's text as shown: its display format, then CustomColumnDisplayText.</summary>
        public string GetRowCellDisplayText(int rowHandle, GridColumn column) {
            if (column == null) return "";
            var v = GetRowCellValue(rowHandle, column);
            return DisplayText(rowHandle, column, v);
        }
        public string GetRowCellDisplayText(int rowHandle, string fieldName) => GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName) ?? new GridColumn { FieldName = fieldName });
        public string GetFocusedRowCellDisplayText(GridColumn column) => GetRowCellDisplayText(focusedRow, column);
        public string GetFocusedRowCellDisplayText(string fieldName) => GetRowCellDisplayText(focusedRow, fieldName);
        public string GetFocusedDisplayText() => GetFocusedRowCellDisplayText(FocusedColumn);

        internal string DisplayText(int rowHandle, GridColumn column, object v) {
            string text;
            var edit = CellEditor(rowHandle, column);
            if (v == null || v is DBNull) text = edit?.NullText ?? "";
            else if (column.DisplayFormat.FormatType != FormatType.None && !column.DisplayFormat.IsEmpty) text = column.DisplayFormat.GetDisplayText(v);
            else if (edit != null) text = edit.GetDisplayText(v);
            else if (v is DateTime d) text = d.TimeOfDay == TimeSpan.Zero ? d.ToShortDateString() : d.ToString();
            else text = Convert.ToString(v);
            if (CustomColumnDisplayText != null) {
                var e = new CustomColumnDisplayTextEventArgs(rowHandle >= 0 ? GetDataSourceRowIndex(rowHandle) : rowHandle, column, v, text);
                CustomColumnDisplayText(this, e);
                text = e.DisplayText;
            }
            return text ?? "";
        }

        /// <summary>The editor of a cell: the column's, or the one CustomRowCellEdit gives.</summary>
        internal RepositoryItem CellEditor(int rowHandle, GridColumn column) {
            var edit = column.ColumnEdit;
            if (CustomRowCellEdit != null && rowHandle >= 0) {
                var e = new CustomRowCellEditEventArgs(rowHandle, column, edit) { CellValue = GetRowCellValue(rowHandle, column) };
                CustomRowCellEdit(this, e);
                edit = e.RepositoryItem;
            }
            return edit;
        }

        // ---- rows: adding and deleting ----

        public void AddNewRow() {
            if (bs == null) return;
            bool b = Building; Building = true;
            try {
                var item = bs.AddNew();
                (item as IEditableObject)?.EndEdit();
                bs.EndEdit();
                // the grid shows the committed row once (Mono's DataGridView keeps a blank row for the pending one)
                bs.ResetBindings(false);
            } finally { Building = b; }
            SetFocusedRow(RowCount - 1, false);
            InitNewRow?.Invoke(this, new InitNewRowEventArgs(focusedRow));
        }
        public void DeleteRow(int rowHandle) {
            var item = GetRow(rowHandle);
            if (item == null) return;
            DropEdit(rowHandle, null);
            bool b = Building; Building = true;
            try { if (item is DataRowView drv) drv.Row.Delete(); else bs.RemoveAt(rowHandle); } finally { Building = b; }
            SetFocusedRow(focusedRow, rowHandle == focusedRow);
        }
        public void DeleteSelectedRows() { foreach (var h in GetSelectedRows().OrderByDescending(h => h)) DeleteRow(h); }
        /// <summary>Writes the edit in progress to the bound row.</summary>
        public bool UpdateCurrentRow() { CloseEditor(); bs?.EndEdit(); return true; }
        public bool PostEditor() { if (Dgv != null && Dgv.IsCurrentCellDirty) Dgv.CommitEdit(DataGridViewDataErrorContexts.Commit); return true; }
        public void CloseEditor() { if (Dgv != null && Dgv.IsCurrentCellInEditMode) { PostEditor(); Dgv.EndEdit(); } }
        /// <summary>Cancels the DataGridView's open edit (of the given row's field, or any when none is given) so that its
        /// old text is not written later over a value the program set, or into the row that moves under it.</summary>
        void DropEdit(int rowHandle, string field) {
            var c = Dgv?.CurrentCell;
            if (c == null || !Dgv.IsCurrentCellInEditMode || validating || field != null && (c.RowIndex != rowHandle || ColumnOf(c.ColumnIndex)?.FieldName != field)) return;
            edit = null;
            Dgv.CancelEdit();
        }
        bool validating;
        public void HideEditor() { Dgv?.CancelEdit(); Dgv?.EndEdit(); }
        public void ShowEditor() { if (Dgv != null && Dgv.CurrentCell != null) Dgv.BeginEdit(true); }
        public bool IsEditing => Dgv != null && Dgv.IsCurrentCellInEditMode;
        public object EditingValue { get => Dgv?.EditingControl?.Text; set { if (Dgv?.EditingControl != null) Dgv.EditingControl.Text = Convert.ToString(value); } }
        public Control ActiveEditor => Dgv?.EditingControl;

        // ---- focus and navigation ----

        public int FocusedRowHandle { get => focusedRow; set => SetFocusedRow(value, false); }
        public GridColumn FocusedColumn {
            get => focusedColumn ?? ShownColumns().FirstOrDefault() ?? visibleOrder.FirstOrDefault();
            set {
                var prev = FocusedColumn; focusedColumn = value;
                if (IsDataRow(focusedRow)) SetCurrentCell(focusedRow);
                if (prev != value) FocusedColumnChanged?.Invoke(this, new FocusedColumnChangedEventArgs(prev, value));
            }
        }

        void SetFocusedRow(int value, bool force) {
            if (RowCount == 0) value = GridControl.InvalidRowHandle;
            else if (value != GridControl.InvalidRowHandle) value = Math.Max(0, Math.Min(value, RowCount - 1));
            int prev = focusedRow;
            focusedRow = value;
            if (IsDataRow(value)) {
                bool b = Building; Building = true;
                try { bs.Position = value; } finally { Building = b; }
                SetCurrentCell(value);
            } else if (Dgv != null && Dgv.CurrentCell != null) {
                // no row focused: the grid shows none either, so a click on any row focuses it
                bool b = Building; Building = true;
                try { Dgv.CurrentCell = null; Dgv.ClearSelection(); } finally { Building = b; }
            }
            if (prev != value || force) FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, value));
        }

        void SetCurrentCell(int row) {
            var dgv = Dgv;
            if (dgv == null || row < 0 || row >= dgv.Rows.Count || dgv.Columns.Count == 0) return;
            int ci = Math.Max(0, DgvIndexOf(FocusedColumn));
            if (dgv.CurrentCell != null && dgv.CurrentCell.RowIndex == row && dgv.CurrentCell.ColumnIndex == ci) return;
            bool b = Building; Building = true;
            try { if (dgv.Rows[row].Visible && dgv.Columns[ci].Visible) dgv.CurrentCell = dgv[ci, row]; } finally { Building = b; }
        }

        public void MoveFirst() => SetFocusedRow(0, false);
        public void MoveLast() => SetFocusedRow(RowCount - 1, false);
        public void MoveNext() => SetFocusedRow(focusedRow + 1, false);
        public void MovePrev() => SetFocusedRow(focusedRow - 1, false);
        public void MoveBy(int delta) => SetFocusedRow(focusedRow + delta, false);
        public void MakeRowVisible(int rowHandle) { if (Dgv != null && rowHandle >= 0 && rowHandle < Dgv.Rows.Count && !Dgv.Rows[rowHandle].Displayed) TopRowIndex = rowHandle; }
        public void MakeRowVisible(int rowHandle, bool invalidate) => MakeRowVisible(rowHandle);
        public RowVisibleState IsRowVisible(int rowHandle) {
            if (Dgv == null || rowHandle < 0 || rowHandle >= Dgv.Rows.Count || !Dgv.Rows[rowHandle].Displayed) return RowVisibleState.Hidden;
            var r = Dgv.GetRowDisplayRectangle(rowHandle, true);
            return r.Height <= 0 ? RowVisibleState.Hidden : r.Height < Dgv.Rows[rowHandle].Height ? RowVisibleState.Partially : RowVisibleState.Visible;
        }

        int topRow;
        public int TopRowIndex {
            get => Dgv != null && Dgv.FirstDisplayedScrollingRowIndex >= 0 ? Dgv.FirstDisplayedScrollingRowIndex : topRow;
            set {
                topRow = Math.Max(0, value);
                if (Dgv != null && topRow < Dgv.Rows.Count) Dgv.FirstDisplayedScrollingRowIndex = topRow;
            }
        }

        int rowHeight = -1, columnPanelRowHeight = -1;
        public int RowHeight {
            get => rowHeight;
            set { rowHeight = value; if (Dgv != null && value > 0 && Shown) { Dgv.RowTemplate.Height = value; foreach (DataGridViewRow r in Dgv.Rows) r.Height = value; } }
        }
        public int ColumnPanelRowHeight { get => columnPanelRowHeight; set { columnPanelRowHeight = value; LayoutColumns(); } }

        // ---- selection ----

        public int SelectedRowsCount => GetSelectedRows().Length;
        public int[] GetSelectedRows() {
            if (!OptionsSelection.MultiSelect || Dgv == null || Dgv.Rows.Count == 0) return IsDataRow(focusedRow) ? new[] { focusedRow } : new int[0];
            return Dgv.SelectedCells.Cast<DataGridViewCell>().Select(c => c.RowIndex)
                .Concat(Dgv.SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index)).Distinct().OrderBy(i => i).ToArray();
        }
        public bool IsRowSelected(int rowHandle) => GetSelectedRows().Contains(rowHandle);
        public void SelectRow(int rowHandle) {
            if (Dgv == null || rowHandle < 0 || rowHandle >= Dgv.Rows.Count) return;
            if (Dgv.SelectionMode == DataGridViewSelectionMode.FullRowSelect) Dgv.Rows[rowHandle].Selected = true;
            else foreach (DataGridViewCell c in Dgv.Rows[rowHandle].Cells) c.Selected = true;
        }
        public void UnselectRow(int rowHandle) {
            if (Dgv == null || rowHandle < 0 || rowHandle >= Dgv.Rows.Count) return;
            Dgv.Rows[rowHandle].Selected = false;
            foreach (DataGridViewCell c in Dgv.Rows[rowHandle].Cells) c.Selected = false;
        }
        public void SelectRange(int startRowHandle, int endRowHandle) { for (int h = Math.Min(startRowHandle, endRowHandle); h <= Math.Max(startRowHandle, endRowHandle); h++) SelectRow(h); }
        public void ClearSelection() => Dgv?.ClearSelection();
        public void SelectAll() => Dgv?.SelectAll();
        public void SelectCell(int rowHandle, GridColumn column) {
            int ci = DgvIndexOf(column);
            if (ci >= 0 && rowHandle >= 0 && rowHandle < Dgv.Rows.Count) Dgv[ci, rowHandle].Selected = true;
        }
        public void SelectCells(int startRowHandle, GridColumn startColumn, int endRowHandle, GridColumn endColumn) {
            int c1 = DgvIndexOf(startColumn), c2 = DgvIndexOf(endColumn);
            if (c1 < 0 || c2 < 0) return;
            for (int h = Math.Min(startRowHandle, endRowHandle); h <= Math.Max(startRowHandle, endRowHandle); h++)
                for (int c = Math.Min(c1, c2); c <= Math.Max(c1, c2); c++)
                    if (h >= 0 && h < Dgv.Rows.Count) Dgv[c, h].Selected = true;
        }
        public GridColumn[] GetSelectedCells(int rowHandle) {
            if (Dgv == null) return new GridColumn[0];
            return Dgv.SelectedCells.Cast<DataGridViewCell>().Where(c => c.RowIndex == rowHandle).OrderBy(c => c.ColumnIndex)
                .Select(c => ColumnOf(c.ColumnIndex)).Where(c => c != null).ToArray();
        }

        // ---- filtering and sorting ----

        public string ActiveFilterString { get => filter; set { filter = value ?? ""; ApplyFilter(); } }
        public bool ActiveFilterEnabled { get; set; } = true;
        public void ClearColumnsFilter() { foreach (var c in Columns) c.FilterString = ""; ActiveFilterString = ""; }

        void ApplyFilter() {
            if (bs == null || !bs.SupportsFiltering) return;
            var parts = new[] { filter }.Concat(Columns.Select(c => c.FilterString)).Where(s => !string.IsNullOrEmpty(s)).Select(s => "(" + s + ")");
            var f = string.Join(" AND ", parts);
            var dv = bs.List as DataView;
            if (((dv != null ? dv.RowFilter : bs.Filter) ?? "") != f) {
                var focused = Key(GetRow(focusedRow));
                if (dv != null) dv.RowFilter = f; else bs.Filter = f.Length == 0 ? null : f;
                handleOfSource = null;
                FocusItem(focused);
            }
        }

        /// <summary>Sorts the rows by the group columns, then by the sorted columns in their sort order.</summary>
        internal void ApplySort() {
            if (bs == null || !bs.SupportsSorting || Building) return;
            var keys = Columns.Where(c => c.GroupIndex >= 0).OrderBy(c => c.GroupIndex)
                .Concat(Columns.Where(c => c.GroupIndex < 0 && c.SortOrder != ColumnSortOrder.None).OrderBy(c => c.SortIndex < 0 ? int.MaxValue : c.SortIndex))
                .Where(c => props?.Find(c.FieldName, true) != null)
                .Select(c => "[" + CustomSortField(c) + "]" + (c.SortOrder == ColumnSortOrder.Descending ? " DESC" : " ASC"));
            var s = string.Join(", ", keys);
            var dv = bs.List as DataView;
            if (dv == null) s = s.Replace("[", "").Replace("]", "");
            if (((dv != null ? dv.Sort : bs.Sort) ?? "") != s) {
                BeginSort();
                var focused = Key(GetRow(focusedRow));
                if (dv != null) dv.Sort = s; else bs.Sort = s.Length == 0 ? null : s;
                handleOfSource = null;
                FocusItem(focused);
                EndSort();
            }
            ShowSortGlyphs();
        }

        /// <summary>
        /// The field a column sorts by. A column with SortMode Custom in a table's view sorts by a hidden rank field
        /// that orders its rows as CustomColumnSort compares them (values compared plainly where it leaves them).
        /// </summary>
        string CustomSortField(GridColumn c) {
            var table = (bs.List as DataView)?.Table;
            if (c.SortMode != ColumnSortMode.Custom || CustomColumnSort == null || table == null || !table.Columns.Contains(c.FieldName)) return c.FieldName;
            var name = "\u0001rank_" + c.FieldName;
            if (!table.Columns.Contains(name)) table.Columns.Add(new DataColumn(name, typeof(int)) { ColumnMapping = MappingType.Hidden });
            var rows = table.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).ToList();
            var index = rows.Select((r, i) => new { r, i }).ToDictionary(x => x.r, x => x.i);
            rows.Sort((a, b) => {
                object v1 = a[c.FieldName], v2 = b[c.FieldName];
                var e = new CustomColumnSortEventArgs(c, v1, v2, index[a], index[b], c.SortOrder);
                CustomColumnSort(this, e);
                if (e.Handled) return e.Result;
                if (v1 is DBNull || v2 is DBNull) return (v1 is DBNull ? 0 : 1) - (v2 is DBNull ? 0 : 1);
                return Comparer<object>.Default.Compare(v1, v2);
            });
            for (int i = 0; i < rows.Count; i++) {
                bool unchanged = rows[i].RowState == DataRowState.Unchanged;
                rows[i][name] = i;
                if (unchanged) rows[i].AcceptChanges();
            }
            return name;
        }

        void ShowSortGlyphs() {
            if (Dgv == null) return;
            foreach (DataGridViewColumn col in Dgv.Columns) {
                var c = col.Tag as GridColumn;
                if (c == null || col.SortMode == DataGridViewColumnSortMode.NotSortable) continue;
                col.HeaderCell.SortGlyphDirection = c.SortOrder == ColumnSortOrder.Ascending ? SortOrder.Ascending : c.SortOrder == ColumnSortOrder.Descending ? SortOrder.Descending : SortOrder.None;
            }
        }

        int sorting;
        public void BeginSort() { sorting++; }
        public void EndSort() { if (sorting > 0) sorting--; if (sorting == 0) EndSorting?.Invoke(this, EventArgs.Empty); }
        public void ClearSorting() { foreach (var c in Columns) c.SortOrder = ColumnSortOrder.None; }

        // ---- hit testing and layout information ----

        public GridHitInfo CalcHitInfo(Point pt) {
            var hi = new GridHitInfo { HitPoint = pt, View = this };
            if (Dgv == null) return hi;
            var t = Dgv.HitTest(pt.X, pt.Y);
            switch (t.Type) {
                case DataGridViewHitTestType.Cell: hi.RowHandle = t.RowIndex; hi.Column = ColumnOf(t.ColumnIndex); hi.HitTest = GridHitTest.RowCell; break;
                case DataGridViewHitTestType.ColumnHeader: hi.Column = ColumnOf(t.ColumnIndex); hi.HitTest = GridHitTest.Column; break;
                case DataGridViewHitTestType.RowHeader: hi.RowHandle = t.RowIndex; hi.HitTest = GridHitTest.RowIndicator; break;
                case DataGridViewHitTestType.TopLeftHeader: hi.HitTest = GridHitTest.ColumnPanel; break;
                case DataGridViewHitTestType.HorizontalScrollBar: hi.HitTest = GridHitTest.HScrollBar; break;
                case DataGridViewHitTestType.VerticalScrollBar: hi.HitTest = GridHitTest.VScrollBar; break;
                default: hi.HitTest = Dgv.ClientRectangle.Contains(pt) ? GridHitTest.EmptyRow : GridHitTest.None; break;
            }
            return hi;
        }
        public GridHitInfo CalcHitInfo(int x, int y) => CalcHitInfo(new Point(x, y));

        public object GetViewInfo() => new GridViewInfo(this);

        // ---- events ----

        public event RowClickEventHandler RowClick;
        public event RowCellClickEventHandler RowCellClick;
        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event FocusedColumnChangedEventHandler FocusedColumnChanged;
        public event SelectionChangedEventHandler SelectionChanged;
        public event CellValueChangedEventHandler CellValueChanged, CellValueChanging;
        public event CancelEventHandler ShowingEditor;
        public event EventHandler ShownEditor, HiddenEditor;
        public event BaseContainerValidateEditorEventHandler ValidatingEditor;
        public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
        public event CustomColumnDataEventHandler CustomUnboundColumnData;
        public event CustomColumnSortEventHandler CustomColumnSort;
        public event RowCellCustomDrawEventHandler CustomDrawCell;
        public event RowObjectCustomDrawEventHandler CustomDrawRowPreview;
        public event FooterCellCustomDrawEventHandler CustomDrawFooterCell;
        public event RowCellStyleEventHandler RowCellStyle;
        public event RowStyleEventHandler RowStyle;
        public event CustomRowCellEditEventHandler CustomRowCellEdit, CustomRowCellEditForEditing;
        public event RowHeightEventHandler CalcRowHeight;
        public event CellMergeEventHandler CellMerge;
        public event ColumnEventHandler ColumnWidthChanged;
        public event EventHandler ColumnPositionChanged, EndSorting, StartSorting, Layout;
        public event InitNewRowEventHandler InitNewRow;
        public event PopupMenuShowingEventHandler PopupMenuShowing;

        /// <summary>Subscribes once to the grid control's DataGridView; each handler acts only while this is the main view.</summary>
        void Hook() {
            var dgv = Dgv;
            if (hooked == dgv) return;
            hooked = dgv;
            Func<bool> active = () => GridControl != null && GridControl.Grid == dgv && GridControl.MainView == this;
            dgv.MouseDown += (s, e) => { if (active()) RaiseMouseDown(e); };
            dgv.MouseUp += (s, e) => {
                if (!active()) return;
                RaiseMouseUp(e);
                if (e.Button == MouseButtons.Right && PopupMenuShowing != null) {
                    var hi = CalcHitInfo(e.Location);
                    var type = hi.HitTest == GridHitTest.Column ? GridMenuType.Column : hi.InRow ? GridMenuType.Row : GridMenuType.User;
                    var a = new PopupMenuShowingEventArgs(type, null, hi, e.Location);
                    PopupMenuShowing(this, a);
                    if (a.Allow && a.Menu != null) { a.Menu.Init(hi); a.Menu.Show(e.Location); }
                }
            };
            dgv.MouseMove += (s, e) => { if (active()) RaiseMouseMove(e); };
            dgv.MouseWheel += (s, e) => { if (active()) RaiseMouseWheel(e); };
            dgv.KeyDown += (s, e) => { if (active()) RaiseKeyDown(e); };
            dgv.KeyUp += (s, e) => { if (active()) RaiseKeyUp(e); };
            dgv.KeyPress += (s, e) => { if (active()) RaiseKeyPress(e); };
            dgv.Click += (s, e) => { if (active()) RaiseClick(e); };
            dgv.GotFocus += (s, e) => { if (active()) RaiseGotFocus(e); };
            dgv.LostFocus += (s, e) => { if (active()) RaiseLostFocus(e); };
            dgv.MouseClick += (s, e) => { if (active()) RaiseRowClicks(e); };
            dgv.MouseDoubleClick += (s, e) => {
                if (!active()) return;
                RaiseRowClicks(e);
                RaiseDoubleClick(e);
            };
            // editability follows the options as they are when a cell is entered
            Action syncReadOnly = () => {
                bool ro = !OptionsBehavior.Editable || OptionsBehavior.ReadOnly;
                if (dgv.ReadOnly != ro) dgv.ReadOnly = ro;
                if (!ro) foreach (DataGridViewColumn c in dgv.Columns) if (c.Tag is GridColumn g && c.ReadOnly == CanEdit(g)) c.ReadOnly = !CanEdit(g);
            };
            dgv.CellMouseDown += (s, e) => { if (active()) syncReadOnly(); };
            dgv.CellEnter += (s, e) => { if (active()) syncReadOnly(); };
            // a click on an editable cell opens its editor, as the grid does
            // Mono's check box cell toggles without marking the cell dirty: raise the change and store it here
            dgv.CellContentClick += (s, e) => {
                if (!active() || e.RowIndex < 0 || !(dgv[e.ColumnIndex, e.RowIndex] is DataGridViewCheckBoxCell cell) || dgv.IsCurrentCellDirty) return;
                var col = ColumnOf(e.ColumnIndex);
                var v = GetRowCellValue(e.RowIndex, col);
                var check = col == null ? null : CellEditor(e.RowIndex, col) as RepositoryItemCheckEdit;
                bool on = check != null ? check.GetStateByValue(v) == CheckState.Checked : v is bool b && b;
                if (!Equals(cell.EditedFormattedValue, !on)) return;
                object nv = check != null ? check.GetValueByState(on ? CheckState.Unchecked : CheckState.Checked) : (object)!on;
                if (!Validate(ref nv)) { dgv.CancelEdit(); return; }
                CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(e.RowIndex, col, nv));
                SetCellValue(e.RowIndex, col.FieldName, col, nv);
                dgv.CancelEdit();
            };
            dgv.CellClick += (s, e) => {
                if (!active() || e.RowIndex < 0 || e.ColumnIndex < 0 || dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) return;
                var cell = dgv[e.ColumnIndex, e.RowIndex];
                if (!cell.ReadOnly && dgv.CurrentCell == cell && !dgv.IsCurrentCellInEditMode) dgv.BeginEdit(true);
                // the cell's editor gets the click, as its in-place editor does (a button column's Click)
                var edit = ColumnOf(e.ColumnIndex) is GridColumn col ? CellEditor(e.RowIndex, col) : null;
                edit?.RaiseClick(edit, EventArgs.Empty);
            };
            Action syncFocus = () => {
                var cell = dgv.CurrentCell;
                if (cell == null) return;
                var col = ColumnOf(cell.ColumnIndex);
                if (col != null && col != focusedColumn) { var prev = FocusedColumn; focusedColumn = col; FocusedColumnChanged?.Invoke(this, new FocusedColumnChangedEventArgs(prev, col)); }
                if (cell.RowIndex != focusedRow) { int prev = focusedRow; focusedRow = cell.RowIndex; FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, focusedRow)); }
            };
            dgv.CurrentCellChanged += (s, e) => { if (active() && !Building) syncFocus(); };
            dgv.SelectionChanged += (s, e) => {
                if (!active() || Building) return;
                syncFocus();
                SelectionChanged?.Invoke(this, new SelectionChangedEventArgs(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle));
            };
            dgv.CellBeginEdit += (s, e) => {
                if (!active()) return;
                var col = ColumnOf(e.ColumnIndex);
                if (col == null || !CanEdit(col)) { e.Cancel = true; return; }
                var a = new CancelEventArgs();
                ShowingEditor?.Invoke(this, a);
                e.Cancel = a.Cancel;
                if (e.Cancel) return;
                var edit = CellEditor(e.RowIndex, col);
                if (CustomRowCellEditForEditing != null) {
                    var a2 = new CustomRowCellEditEventArgs(e.RowIndex, col, edit) { CellValue = GetRowCellValue(e.RowIndex, col) };
                    CustomRowCellEditForEditing(this, a2);
                    edit = a2.RepositoryItem;
                }
                if (edit is RepositoryItemComboBox combo) { e.Cancel = true; ShowComboEditor(e.RowIndex, col, combo); }
                else if (edit is RepositoryItemPopupContainerEdit pop) { e.Cancel = true; ShowPopupEditor(e.RowIndex, col, pop); }
            };
            EventHandler textChanged = (s, e) => {
                var cell = dgv.CurrentCell;
                if (active() && cell != null && dgv.IsCurrentCellInEditMode)
                    CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(cell.RowIndex, ColumnOf(cell.ColumnIndex), ((Control)s).Text));
            };
            dgv.EditingControlShowing += (s, e) => {
                if (!active()) return;
                e.Control.TextChanged -= textChanged;
                e.Control.TextChanged += textChanged;
                ShownEditor?.Invoke(this, EventArgs.Empty);
            };
            dgv.CellEndEdit += (s, e) => { if (active()) HiddenEditor?.Invoke(this, EventArgs.Empty); };
            dgv.CurrentCellDirtyStateChanged += (s, e) => {
                if (!active() || !dgv.IsCurrentCellDirty || !(dgv.CurrentCell is DataGridViewCheckBoxCell cell)) return;
                var col = ColumnOf(cell.ColumnIndex);
                bool on = Equals(cell.EditedFormattedValue, true);
                object v = col != null && CellEditor(cell.RowIndex, col) is RepositoryItemCheckEdit check ? check.GetValueByState(on ? CheckState.Checked : CheckState.Unchecked) : on;
                if (!Validate(ref v)) { dgv.CancelEdit(); return; }
                CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(cell.RowIndex, col, v));
                var t = col == null ? null : FieldType(col.FieldName);
                if (t == typeof(bool) || t == typeof(bool?)) dgv.CommitEdit(DataGridViewDataErrorContexts.Commit);
                else if (col != null) { dgv.CancelEdit(); SetCellValue(cell.RowIndex, col.FieldName, col, v); }
            };
            // the edited value is parsed to the field's type and stored here (the DataGridView's own push stores
            // only text fields); a value that does not parse is refused as the editor would refuse it
            dgv.CellValidating += (s, e) => {
                if (!active() || !dgv.IsCurrentCellInEditMode) return;
                var a = new BaseContainerValidateEditorEventArgs(e.FormattedValue);
                validating = true;
                try { ValidatingEditor?.Invoke(this, a); } finally { validating = false; }
                var col = ColumnOf(e.ColumnIndex);
                var t = col == null ? null : FieldType(col.FieldName);
                object v = a.Value;
                if (a.Valid && t != null && t != typeof(string) && !(dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn)) {
                    try { v = v is string str && str.Trim().Length == 0 ? null : ConvertTo(v, t); }
                    catch (Exception ex) when (ex is FormatException || ex is InvalidCastException || ex is OverflowException) { a.Valid = false; a.ErrorText = ex.Message; }
                }
                if (!a.Valid) { e.Cancel = true; dgv.Rows[e.RowIndex].ErrorText = a.ErrorText; return; }
                dgv.Rows[e.RowIndex].ErrorText = "";
                if (col == null || dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) return;
                if (t == null || t != typeof(string) || !Equals(a.Value, e.FormattedValue)) edit = new PendingEdit { Row = e.RowIndex, Column = e.ColumnIndex, Value = v };
            };
            dgv.CellEndEdit += (s, e) => {
                var p = edit; edit = null;
                var col = ColumnOf(e.ColumnIndex);
                if (!active() || p == null || p.Row != e.RowIndex || p.Column != e.ColumnIndex || col == null) return;
                if (!Equals(GetRowCellValue(e.RowIndex, col), p.Value ?? DBNull.Value)) SetCellValue(e.RowIndex, col.FieldName, col, p.Value);
            };
            dgv.CellValueChanged += (s, e) => {
                if (!active() || Building || e.RowIndex < 0) return;
                var col = ColumnOf(e.ColumnIndex);
                if (col != null && FieldType(col.FieldName) != null) CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(e.RowIndex, col, GetRowCellValue(e.RowIndex, col)));
            };
            dgv.DataError += (s, e) => {
                e.ThrowException = false;
                // blank text in a number or date cell empties it
                var col = ColumnOf(e.ColumnIndex);
                if (edit == null && col != null && dgv.IsCurrentCellInEditMode && dgv.CurrentCell != null && dgv.CurrentCell.RowIndex == e.RowIndex
                    && dgv.CurrentCell.ColumnIndex == e.ColumnIndex && string.IsNullOrWhiteSpace(dgv.EditingControl?.Text) && dgv.IsHandleCreated) {
                    int row = e.RowIndex;
                    dgv.BeginInvoke((Action)(() => { dgv.CancelEdit(); dgv.EndEdit(); SetCellValue(row, col.FieldName, col, null); }));
                }
                if (edit != null && edit.Row == e.RowIndex && edit.Column == e.ColumnIndex) e.Cancel = false;
            };
            dgv.ColumnWidthChanged += (s, e) => {
                if (!active() || Building) return;
                var col = e.Column.Tag as GridColumn;
                if (col == null) return;
                Building = true; col.Width = e.Column.Width; Building = false;
                if (Control.MouseButtons == MouseButtons.Left) ColumnWidthChanged?.Invoke(this, new ColumnEventArgs(col));
            };
            dgv.ColumnDisplayIndexChanged += (s, e) => {
                if (!active() || Building) return;
                var col = e.Column.Tag as GridColumn;
                if (col == null) return;
                Building = true;
                try { MoveColumn(col, e.Column.DisplayIndex); } finally { Building = false; }
                ColumnPositionChanged?.Invoke(this, EventArgs.Empty);
            };
            dgv.ColumnHeaderMouseClick += (s, e) => {
                if (!active() || e.Button != MouseButtons.Left) return;
                var col = ColumnOf(e.ColumnIndex);
                if (col == null || dgv.Columns[e.ColumnIndex].SortMode == DataGridViewColumnSortMode.NotSortable) return;
                StartSorting?.Invoke(this, EventArgs.Empty);
                var order = col.SortOrder == ColumnSortOrder.Ascending ? ColumnSortOrder.Descending : ColumnSortOrder.Ascending;
                BeginSort();
                foreach (var c in Columns) if (c != col && c.GroupIndex < 0) c.SortOrder = ColumnSortOrder.None;
                col.SortIndex = 0; col.SortOrder = order;
                EndSort();
            };
            dgv.DataBindingComplete += (s, e) => {
                if (!active()) return;
                if (CalcRowHeight != null)
                    foreach (DataGridViewRow r in dgv.Rows) { var a = new RowHeightEventArgs(r.Index, r.Height); CalcRowHeight(this, a); if (a.RowHeight > 0) r.Height = a.RowHeight; }
                else if (rowHeight > 0 || previewHeight > 0) foreach (DataGridViewRow r in dgv.Rows) { r.DividerHeight = previewHeight; r.Height = dgv.RowTemplate.Height; }
                if (topRow > 0 && topRow < dgv.Rows.Count) dgv.FirstDisplayedScrollingRowIndex = topRow;
                if (IsDataRow(focusedRow)) SetCurrentCell(focusedRow);
            };
            dgv.RowPostPaint += (s, e) => { if (active() && previewHeight > 0) PaintPreview(e); };
            dgv.CellFormatting += (s, e) => { if (active()) FormatCell(e); };
            dgv.CellPainting += (s, e) => { if (active()) PaintCell(e); };
        }

        /// <summary>Draws each shown column's summary texts in the footer, under the column.</summary>
        internal void PaintFooter(Graphics g) {
            var dgv = Dgv;
            var font = dgv.Font;
            foreach (DataGridViewColumn col in dgv.Columns) {
                var c = col.Tag as GridColumn;
                if (c == null || c.Summary.Count == 0) continue;
                var r = dgv.GetColumnDisplayRectangle(col.Index, false);
                if (r.Width <= 0) continue;
                var bounds = new Rectangle(r.X, 0, r.Width, GridControl.Footer.Height);
                var text = string.Join("  ", c.Summary.Select(i => i.SummaryText).Where(t => t.Length > 0));
                var app = new AppearanceObject { Font = font, ForeColor = SystemColors.ControlText };
                if (CustomDrawFooterCell != null) {
                    var a = new FooterCellCustomDrawEventArgs(new GraphicsCache(g), bounds, app, GridControl.InvalidRowHandle, c, text);
                    CustomDrawFooterCell(this, a);
                    if (a.Handled) continue;
                    text = a.DisplayText;
                }
                TextRenderer.DrawText(g, text, app.Font ?? font, Rectangle.Inflate(bounds, -2, 0), app.ForeColor.IsEmpty ? SystemColors.ControlText : app.ForeColor,
                    TextFormatFlags.VerticalCenter | TextFormatFlags.Right | TextFormatFlags.EndEllipsis);
            }
        }

        /// <summary>Edits a cell whose editor is a combo box, image combo box or look-up in a drop-down list over the cell.</summary>
        /// <summary>An in-place editor's value about to be posted goes through ValidatingEditor, which may refuse or change it.</summary>
        bool Validate(ref object v) { var a = new BaseContainerValidateEditorEventArgs(v); ValidatingEditor?.Invoke(this, a); v = a.Value; return a.Valid; }

        void ShowComboEditor(int row, GridColumn col, RepositoryItemComboBox edit) {
            var dgv = Dgv;
            var items = new List<KeyValuePair<object, string>>();
            if (edit is RepositoryItemImageComboBox ic) foreach (var i in ic.Items) items.Add(new KeyValuePair<object, string>(i.Value, i.Description));
            else if (edit is RepositoryItemLookUpEditBase lu)
                foreach (var r in lu.GetRows()) items.Add(new KeyValuePair<object, string>(RepositoryItemLookUpEditBase.GetField(r, lu.ValueMember), Convert.ToString(RepositoryItemLookUpEditBase.GetField(r, lu.DisplayMember))));
            else foreach (var i in edit.Items) items.Add(new KeyValuePair<object, string>(i, Convert.ToString(i)));
            bool list = edit is RepositoryItemImageComboBox || edit is RepositoryItemLookUpEditBase;
            var cb = new ComboBox { Bounds = dgv.GetCellDisplayRectangle(DgvIndexOf(col), row, false), DropDownStyle = list ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown, Font = dgv.Font };
            cb.Items.AddRange(items.Select(i => (object)i.Value).ToArray());
            var old = GetRowCellValue(row, col);
            int at = items.FindIndex(i => Equals(i.Key, old) || i.Key != null && old != null && i.Key.ToString() == old.ToString());
            if (at >= 0) cb.SelectedIndex = at; else if (!list) cb.Text = Convert.ToString(old);
            bool done = false;
            Action<bool> close = commit => {
                if (done) return;
                done = true;
                if (commit) {
                    var v = cb.SelectedIndex >= 0 ? items[cb.SelectedIndex].Key : list ? old : cb.Text;
                    if (!Equals(v, old) && Validate(ref v)) {
                        CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(row, col, v));
                        // the in-place editor's choice reaches the repository item's SelectedIndexChanged (sent by an editor
                        // holding it) before the row has it; it is posted unless the handler set the cell or reloaded the rows
                        var item = GetRow(row); int sets = cellSets;
                        var ed = edit.CreateEditor();
                        ed.Properties.BeginInit(); ed.EditValue = v; ed.Properties.EndInit();
                        edit.RaiseSelectedIndexChanged(ed, EventArgs.Empty);
                        if (sets == cellSets && ReferenceEquals(GetRow(row), item)) SetCellValue(row, col.FieldName, col, v);
                    }
                }
                dgv.Controls.Remove(cb);
                cb.Dispose();
                HiddenEditor?.Invoke(this, EventArgs.Empty);
            };
            cb.SelectionChangeCommitted += (s, e) => close(true);
            cb.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) close(true); else if (e.KeyCode == Keys.Escape) close(false); };
            cb.Leave += (s, e) => close(true);
            dgv.Controls.Add(cb);
            cb.Focus();
            ShownEditor?.Invoke(this, EventArgs.Empty);
            if (list) cb.DroppedDown = true;
        }

        /// <summary>A popup container cell: an editor over the cell opens the item's popup, its events reach the item's handlers.</summary>
        void ShowPopupEditor(int row, GridColumn col, RepositoryItemPopupContainerEdit item) {
            var dgv = Dgv;
            var ed = (DevExpress.XtraEditors.PopupContainerEdit)item.CreateEditor();
            ed.Bounds = dgv.GetCellDisplayRectangle(DgvIndexOf(col), row, false);
            var old = GetRowCellValue(row, col); var rowItem = GetRow(row);
            ed.EditValue = old;
            ed.QueryPopUp += (s, a) => item.RaiseQueryPopUp(s, a);
            ed.Popup += (s, a) => item.RaisePopup(s, a);
            ed.QueryResultValue += (s, a) => item.RaiseQueryResultValue(s, a);
            ed.CloseUp += (s, a) => item.RaiseCloseUp(s, a);
            ed.Closed += (s, a) => {
                item.RaiseClosed(s, a);
                // the value the popup gave back is posted to the row, unless the handlers reloaded the rows meanwhile
                object v = ed.EditValue;
                if (a.CloseMode != PopupCloseMode.Cancel && !Equals(v, old) && ReferenceEquals(GetRow(row), rowItem) && Validate(ref v)) {
                    CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(row, col, v));
                    SetCellValue(row, col.FieldName, col, v);
                }
                dgv.BeginInvoke((Action)(() => { dgv.Controls.Remove(ed); ed.Dispose(); HiddenEditor?.Invoke(this, EventArgs.Empty); }));
            };
            dgv.Controls.Add(ed);
            ShownEditor?.Invoke(this, EventArgs.Empty);
            ed.ShowPopup();
        }

        int previewHeight;
        PendingEdit edit;
        class PendingEdit { public int Row, Column; public object Value; }

        /// <summary>The preview line under a row: CustomDrawRowPreview, else the PreviewFieldName value.</summary>
        void PaintPreview(DataGridViewRowPostPaintEventArgs e) {
            if (e.RowIndex >= RowCount) return;
            int x = Dgv.RowHeadersVisible ? Dgv.RowHeadersWidth : 0;
            var bounds = new Rectangle(e.RowBounds.X + x, e.RowBounds.Bottom - previewHeight, e.RowBounds.Width - x, previewHeight);
            var app = new AppearanceObject();
            app.Assign(Appearance.Preview);
            if (app.ForeColor.IsEmpty) app.ForeColor = Color.SteelBlue;
            using (var b = new SolidBrush(Dgv.DefaultCellStyle.BackColor)) e.Graphics.FillRectangle(b, bounds);
            var a = new RowObjectCustomDrawEventArgs(new GraphicsCache(e.Graphics), bounds, app, e.RowIndex);
            CustomDrawRowPreview?.Invoke(this, a);
            if (!a.Handled && PreviewFieldName.Length > 0) app.DrawString(a.Cache, Convert.ToString(GetRowCellValue(e.RowIndex, PreviewFieldName)), Rectangle.Inflate(bounds, -4, -1));
        }

        void RaiseRowClicks(MouseEventArgs e) {
            var hi = CalcHitInfo(e.Location);
            if (hi.InRowCell) {
                var a = new RowCellClickEventArgs(e, hi.RowHandle, hi.Column, GetRowCellValue(hi.RowHandle, hi.Column));
                RowCellClick?.Invoke(this, a);
            }
            if (hi.InRow) RowClick?.Invoke(this, new RowClickEventArgs(e, hi.RowHandle, hi));
        }

        /// <summary>The cell's shown text and colours: display format, CustomColumnDisplayText, RowStyle, RowCellStyle.</summary>
        void FormatCell(DataGridViewCellFormattingEventArgs e) {
            var col = ColumnOf(e.ColumnIndex);
            if (col == null || e.RowIndex < 0 || e.RowIndex >= RowCount) return;
            var v = GetRowCellValue(e.RowIndex, col);
            if (Dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) {
                var check = CellEditor(e.RowIndex, col) as RepositoryItemCheckEdit;
                e.Value = check != null ? check.GetStateByValue(v) == CheckState.Checked : v is bool b && b;
            } else e.Value = DisplayText(e.RowIndex, col, v);
            e.FormattingApplied = true;
            var font = e.CellStyle.Font ?? Dgv.Font;
            var app = CellAppearance(e.RowIndex, col, v, font);
            if (!app.BackColor.IsEmpty) e.CellStyle.BackColor = app.BackColor;
            if (!app.ForeColor.IsEmpty) e.CellStyle.ForeColor = app.ForeColor;
            if (app.Font != null && app.Font != font) e.CellStyle.Font = app.Font;
            e.CellStyle.Alignment = app.TextOptions.HAlignment == HorzAlignment.Far ? DataGridViewContentAlignment.MiddleRight
                : app.TextOptions.HAlignment == HorzAlignment.Center ? DataGridViewContentAlignment.MiddleCenter
                : app.TextOptions.HAlignment == HorzAlignment.Near ? DataGridViewContentAlignment.MiddleLeft
                : v is decimal || v is double || v is int || v is long || v is float ? DataGridViewContentAlignment.MiddleRight : DataGridViewContentAlignment.MiddleLeft;
        }

        internal AppearanceObject CellAppearance(int rowHandle, GridColumn col, object v, Font font) {
            var app = new AppearanceObject();
            app.Assign(Appearance.Row);
            app.Font = font;
            if (OptionsView.EnableAppearanceEvenRow && rowHandle % 2 == 0) app.Assign(Appearance.EvenRow);
            if (OptionsView.EnableAppearanceOddRow && rowHandle % 2 == 1) app.Assign(Appearance.OddRow);
            if (RowStyle != null) { var rs = new RowStyleEventArgs(rowHandle, app); RowStyle(this, rs); }
            var cell = new AppearanceObject();
            cell.Assign(app);
            if (!col.AppearanceCell.BackColor.IsEmpty) cell.BackColor = col.AppearanceCell.BackColor;
            if (!col.AppearanceCell.ForeColor.IsEmpty) cell.ForeColor = col.AppearanceCell.ForeColor;
            cell.TextOptions.HAlignment = col.AppearanceCell.TextOptions.HAlignment;
            RowCellStyle?.Invoke(this, new RowCellStyleEventArgs(rowHandle, col, v, cell));
            return cell;
        }

        /// <summary>Raises CustomDrawCell for a shown cell; what the program draws or changes is what is shown.</summary>
        void PaintCell(DataGridViewCellPaintingEventArgs e) {
            if (e.RowIndex < 0) return;
            var col = ColumnOf(e.ColumnIndex);
            if (col == null || e.RowIndex >= RowCount) return;
            bool merging = OptionsView.AllowCellMerge && col.OptionsColumn.AllowMerge != DefaultBoolean.False;
            if (CustomDrawCell == null && !merging) return;
            bool up = merging && Merges(e.RowIndex - 1, e.RowIndex, col), down = merging && Merges(e.RowIndex, e.RowIndex + 1, col);
            var v = GetRowCellValue(e.RowIndex, col);
            var app = new AppearanceObject { BackColor = e.CellStyle.BackColor, ForeColor = e.CellStyle.ForeColor, Font = e.CellStyle.Font };
            bool selected = (e.State & DataGridViewElementStates.Selected) != 0;
            if (selected) { app.BackColor = e.CellStyle.SelectionBackColor; app.ForeColor = e.CellStyle.SelectionForeColor; }
            string text = Convert.ToString(e.FormattedValue), shown = text;
            if (CustomDrawCell != null) {
                var a = new RowCellCustomDrawEventArgs(new GraphicsCache(e.Graphics), e.CellBounds, app, e.RowIndex, col, v, text);
                CustomDrawCell(this, a);
                if (a.Handled) { e.Handled = true; return; }
                shown = a.DisplayText;
            }
            if (!up && !down && shown == text && app.BackColor == (selected ? e.CellStyle.SelectionBackColor : e.CellStyle.BackColor)
                && app.ForeColor == (selected ? e.CellStyle.SelectionForeColor : e.CellStyle.ForeColor) && app.Font == e.CellStyle.Font) return;
            using (var b = new SolidBrush(app.BackColor)) e.Graphics.FillRectangle(b, e.CellBounds);
            // a cell merged with the one below has no bottom line; one merged with the one above shows no text
            if (down) using (var pen = new Pen(Dgv.GridColor)) e.Graphics.DrawLine(pen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom);
            else e.Paint(e.CellBounds, DataGridViewPaintParts.Border);
            if (!up && !(e.FormattedValue is bool)) {
                var flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.NoPrefix
                    | (e.CellStyle.Alignment == DataGridViewContentAlignment.MiddleRight ? TextFormatFlags.Right : e.CellStyle.Alignment == DataGridViewContentAlignment.MiddleCenter ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Left);
                var r = Rectangle.Inflate(e.CellBounds, -2, 0);
                TextRenderer.DrawText(e.Graphics, shown, app.Font ?? e.CellStyle.Font, r, app.ForeColor, flags);
            } else if (!up) e.Paint(e.CellBounds, DataGridViewPaintParts.ContentForeground);
            e.Handled = true;
        }

        /// <summary>Whether two neighbouring rows' cells of the column show as one: CellMerge decides, else equal values.</summary>
        bool Merges(int rowHandle1, int rowHandle2, GridColumn col) {
            if (rowHandle1 < 0 || rowHandle2 >= RowCount) return false;
            var v1 = GetRowCellValue(rowHandle1, col); var v2 = GetRowCellValue(rowHandle2, col);
            if (CellMerge != null) {
                var a = new CellMergeEventArgs(rowHandle1, rowHandle2, col, v1, v2);
                CellMerge(this, a);
                if (a.Handled) return a.Merge;
            }
            return Equals(v1, v2) || Convert.ToString(v1) == Convert.ToString(v2);
        }
    }

    /// <summary>A check column's cell: Mono reads its box from the cell's raw value ("Y" shows as unticked), posts the box's true/false
    /// as it is ("False" into a text field) and centres the box in the whole row with its preview; here the box shows the view's value,
    /// posts the ValueChecked / ValueUnchecked of the cell's editor (CustomRowCellEdit's, else the column's) and sits in the middle of the cell.</summary>
    internal class GridCheckCell : DataGridViewCheckBoxCell {
        RepositoryItemCheckEdit Edit(int rowIndex) => OwningColumn?.Tag is GridColumn c && c.View != null ? c.View.CellEditor(rowIndex, c) as RepositoryItemCheckEdit : null;
        protected override object GetValue(int rowIndex) {
            var c = OwningColumn?.Tag as GridColumn;
            if (c?.View == null || rowIndex < 0 || rowIndex >= c.View.RowCount) return base.GetValue(rowIndex);
            var v = c.View.GetRowCellValue(rowIndex, c);
            return Edit(rowIndex) is RepositoryItemCheckEdit edit ? edit.GetStateByValue(v) == CheckState.Checked : v is bool b && b;
        }
        public override object ParseFormattedValue(object formattedValue, DataGridViewCellStyle cellStyle, TypeConverter formattedValueTypeConverter, TypeConverter valueTypeConverter) =>
            Edit(RowIndex) is RepositoryItemCheckEdit edit ? edit.GetValueByState(Equals(formattedValue, true) ? CheckState.Checked : CheckState.Unchecked) : base.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter);
        /// <summary>The box in the middle of the cell above the row's divider (where the preview is drawn).</summary>
        Rectangle Box(Rectangle cell, int rowIndex) {
            int h = cell.Height - (rowIndex >= 0 ? DataGridView.Rows.SharedRow(rowIndex).DividerHeight : 0);
            return new Rectangle(cell.X + (cell.Width - 13) / 2, cell.Y + (h - 13) / 2, 13, 13);
        }
        protected override Rectangle GetContentBounds(Graphics graphics, DataGridViewCellStyle cellStyle, int rowIndex) =>
            DataGridView == null || rowIndex < 0 ? Rectangle.Empty : Box(new Rectangle(Point.Empty, Size), rowIndex);
        protected override void Paint(Graphics graphics, Rectangle clipBounds, Rectangle cellBounds, int rowIndex, DataGridViewElementStates elementState, object value, object formattedValue, string errorText, DataGridViewCellStyle cellStyle, DataGridViewAdvancedBorderStyle advancedBorderStyle, DataGridViewPaintParts paintParts) {
            base.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts & ~DataGridViewPaintParts.ContentForeground);
            bool on = Equals(IsInEditMode && EditingCellValueChanged ? EditingCellFormattedValue : formattedValue, true);
            if ((paintParts & DataGridViewPaintParts.ContentForeground) != 0)
                CheckBoxRenderer.DrawCheckBox(graphics, Box(cellBounds, rowIndex).Location, on ? System.Windows.Forms.VisualStyles.CheckBoxState.CheckedNormal : System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedNormal);
        }
    }

    public enum RowVisibleState { Hidden, Visible, Partially }

    public partial class InitNewRowEventArgs : EventArgs {
        public InitNewRowEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
    }
    public delegate void InitNewRowEventHandler(object sender, InitNewRowEventArgs e);
}
