// Stand-in for the DevExpress grid's hit information, layout information, painter and column menu (see README.md):
// all read from the shown DataGridView.
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.Utils.Menu;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo {
    public enum GridHitTest {
        None, Column, ColumnEdge, ColumnPanel, ColumnButton, ColumnFilterButton, RowCell, RowIndicator, Row, RowEdge, RowPreview,
        EmptyRow, GroupPanel, GroupPanelColumn, Footer, RowFooter, RowGroupButton, VScrollBar, HScrollBar, FilterPanel, Band, BandPanel
    }

    /// <summary>What lies at a point of the grid: a row handle, a column, or another part.</summary>
    public partial class GridHitInfo {
        public GridView View { get; internal set; }
        public Point HitPoint { get; internal set; }
        public GridHitTest HitTest { get; internal set; }
        public int RowHandle { get; internal set; } = GridControl.InvalidRowHandle;
        public GridColumn Column { get; internal set; }
        public Views.BandedGrid.GridBand Band { get; internal set; }
        public bool IsValid => View != null;
        public bool InRow => RowHandle != GridControl.InvalidRowHandle && (HitTest == GridHitTest.RowCell || HitTest == GridHitTest.RowIndicator || HitTest == GridHitTest.Row);
        public bool InRowCell => HitTest == GridHitTest.RowCell;
        public bool InColumn => HitTest == GridHitTest.Column;
        public bool InColumnPanel => HitTest == GridHitTest.Column || HitTest == GridHitTest.ColumnPanel;
        public bool InGroupPanel => HitTest == GridHitTest.GroupPanel;
        public bool InFooter => HitTest == GridHitTest.Footer;
        public bool InFilterPanel => HitTest == GridHitTest.FilterPanel;
    }

    public partial class GridViewRects {
        public Rectangle Bounds { get; internal set; }
        public Rectangle Client { get; internal set; }
        public Rectangle Rows { get; internal set; }
        public Rectangle ColumnPanel { get; internal set; }
    }

    /// <summary>One shown cell: where it is, its value, appearance and the layout of its editor.</summary>
    public partial class GridCellInfo {
        public GridCellInfo(int rowHandle, GridColumn column, Rectangle bounds, object cellValue, AppearanceObject appearance) {
            RowHandle = rowHandle; Column = column; Bounds = bounds; CellValueRect = bounds; CellValue = cellValue; Appearance = appearance;
            ViewInfo = new GridCellEditViewInfo { Bounds = bounds };
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public Rectangle Bounds { get; set; }
        public Rectangle CellValueRect { get; set; }
        public object CellValue { get; }
        public AppearanceObject Appearance { get; }
        public GridCellEditViewInfo ViewInfo { get; }
        public string DisplayText { get; internal set; }
    }

    /// <summary>The layout of a cell's editor: its bounds.</summary>
    public partial class GridCellEditViewInfo {
        public Rectangle Bounds { get; set; }
        public void CalcViewInfo(Graphics g) { }
    }

    /// <summary>The layout of a grid view as shown now.</summary>
    public partial class GridViewInfo {
        readonly GridView view;
        public GridViewInfo(GridView view) {
            this.view = view;
            var dgv = view.GridControl?.Grid;
            var b = dgv?.ClientRectangle ?? Rectangle.Empty;
            ViewRects = new GridViewRects { Bounds = b, Client = b, Rows = dgv == null ? b : new Rectangle(b.X, b.Y + (dgv.ColumnHeadersVisible ? dgv.ColumnHeadersHeight : 0), b.Width, Math.Max(0, b.Height - (dgv.ColumnHeadersVisible ? dgv.ColumnHeadersHeight : 0))) };
        }
        public GridView View => view;
        public GridViewRects ViewRects { get; }
        public Rectangle ClientRect => ViewRects.Client;
        public Rectangle Bounds => ViewRects.Bounds;

        /// <summary>The cell's layout when it is shown, else Nothing.</summary>
        public GridCellInfo GetGridCellInfo(int rowHandle, GridColumn column) {
            var dgv = view.GridControl?.Grid;
            int ci = view.DgvIndexOf(column);
            if (dgv == null || ci < 0 || rowHandle < 0 || rowHandle >= dgv.Rows.Count) return null;
            var r = dgv.GetCellDisplayRectangle(ci, rowHandle, false);
            if (r.Width <= 0 || r.Height <= 0) return null;
            var v = view.GetRowCellValue(rowHandle, column);
            return new GridCellInfo(rowHandle, column, r, v, view.CellAppearance(rowHandle, column, v, dgv.Font)) { DisplayText = view.DisplayText(rowHandle, column, v) };
        }
        public GridCellInfo GetGridCellInfo(GridHitInfo hi) => GetGridCellInfo(hi.RowHandle, hi.Column);
        public GridHitInfo CalcHitInfo(Point pt) => view.CalcHitInfo(pt);
    }
}

namespace DevExpress.XtraGrid.Views.Grid.Drawing {
    public partial class GridViewDrawArgs {
        public GridViewDrawArgs(GraphicsCache cache, GridViewInfo viewInfo, Rectangle bounds) { Cache = cache; ViewInfo = viewInfo; Bounds = bounds; }
        public GraphicsCache Cache { get; }
        public Graphics Graphics => Cache.Graphics;
        public GridViewInfo ViewInfo { get; }
        public Rectangle Bounds { get; }
    }

    /// <summary>Draws a grid view's parts.</summary>
    public partial class GridPainter {
        public GridPainter(GridView view) { View = view; }
        public GridView View { get; }

        /// <summary>Draws the cell's background and its text in its bounds.</summary>
        protected virtual void DrawRowCell(GridViewDrawArgs e, GridCellInfo cell) {
            var app = cell.Appearance;
            using (var b = new SolidBrush(app.BackColor.IsEmpty ? SystemColors.Window : app.BackColor)) e.Graphics.FillRectangle(b, cell.Bounds);
            var flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.NoPrefix
                | (app.TextOptions.HAlignment == HorzAlignment.Far ? TextFormatFlags.Right : app.TextOptions.HAlignment == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Left);
            TextRenderer.DrawText(e.Graphics, cell.DisplayText ?? Convert.ToString(cell.CellValue), app.Font ?? Control.DefaultFont,
                Rectangle.Inflate(cell.CellValueRect, -2, 0), app.ForeColor.IsEmpty ? SystemColors.WindowText : app.ForeColor, flags);
            using (var p = new Pen(View.GridControl?.Grid.GridColor ?? SystemColors.ControlDark))
                e.Graphics.DrawRectangle(p, cell.Bounds.X - 1, cell.Bounds.Y - 1, cell.Bounds.Width, cell.Bounds.Height);
        }
    }
}

namespace DevExpress.XtraGrid.Menu {
    /// <summary>A grid view's popup menu: the items CreateItems makes, shown as a context menu on the grid.</summary>
    public partial class GridViewMenu : DXPopupMenu {
        public GridViewMenu(GridView view) { View = view; }
        public GridView View { get; }
        public GridHitInfo HitInfo { get; private set; }
        public GridColumn Column => HitInfo?.Column;

        public void Init(GridHitInfo hitInfo) { HitInfo = hitInfo; Items.Clear(); CreateItems(); }
        protected virtual void CreateItems() { }
        protected virtual void OnMenuItemClick(object sender, EventArgs e) { RaiseClickEvent(sender, null); }
        protected virtual bool RaiseClickEvent(object sender, DXMenuItem item) => false;

        protected DXMenuItem CreateMenuItem(string caption, Image image, object tag, bool enabled) =>
            new DXMenuItem(caption, OnMenuItemClick, image) { Tag = tag, Enabled = enabled };
        protected DXMenuCheckItem CreateMenuCheckItem(string caption, bool check, Image image, object tag, bool enabled) {
            var item = new DXMenuCheckItem(caption, check, image, null) { Tag = tag, Enabled = enabled };
            item.Click += OnMenuItemClick;
            return item;
        }

        /// <summary>Shows the menu at a point of the grid.</summary>
        public void Show(Point pt) => ShowPopup(View.GridControl, pt);
    }
}
