// Stand-in for the DevExpress grid control (see README.md): a user control hosting a DataGridView in which its
// main view shows the DataSource (DataTable, DataView, BindingSource or a list of objects).
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid {
    public partial class ViewRepositoryCollection : Collection<BaseView> {
        readonly GridControl owner;
        internal ViewRepositoryCollection(GridControl owner) { this.owner = owner; }
        public void AddRange(BaseView[] views) { foreach (var v in views) if (!Contains(v)) Add(v); }
        protected override void InsertItem(int index, BaseView item) { base.InsertItem(index, item); item.GridControl = owner; }
    }

    public partial class GridControl : UserControl, ISupportInitialize {
        public const int InvalidRowHandle = int.MinValue, NewItemRowHandle = int.MinValue + 1, AutoFilterRowHandle = int.MinValue + 2;
        internal readonly DataGridView Grid;
        /// <summary>Shows the columns' summaries under the grid when the view's OptionsView.ShowFooter is set.</summary>
        internal readonly Panel Footer;
        internal bool Initializing;
        object dataSource;
        string dataMember = "";
        BaseView mainView;

        public GridControl() {
            Grid = new DataGridView {
                Dock = DockStyle.Fill, AutoGenerateColumns = false, AllowUserToAddRows = false, AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false, RowHeadersWidth = 24, BackgroundColor = SystemColors.Window,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect, MultiSelect = false, BorderStyle = BorderStyle.None
            };
            Footer = new Panel { Dock = DockStyle.Bottom, Height = 20, Visible = false };
            Controls.Add(Grid);
            Controls.Add(Footer);
            Footer.Paint += (s, e) => (mainView as GridView)?.PaintFooter(e.Graphics);
            Grid.Scroll += (s, e) => Footer.Invalidate();
            Grid.ColumnWidthChanged += (s, e) => Footer.Invalidate();
            Grid.DataBindingComplete += (s, e) => Footer.Invalidate();
            Grid.CellValueChanged += (s, e) => Footer.Invalidate();
            ViewCollection = new ViewRepositoryCollection(this);
            Grid.MouseDown += (s, e) => OnMouseDown(e);
            Grid.MouseUp += (s, e) => OnMouseUp(e);
            Grid.MouseMove += (s, e) => OnMouseMove(e);
            Grid.MouseClick += (s, e) => OnMouseClick(e);
            Grid.MouseDoubleClick += (s, e) => OnMouseDoubleClick(e);
            Grid.Click += (s, e) => OnClick(e);
            Grid.DoubleClick += (s, e) => OnDoubleClick(e);
            Grid.KeyDown += (s, e) => OnKeyDown(e);
            Grid.KeyUp += (s, e) => OnKeyUp(e);
            Grid.KeyPress += (s, e) => OnKeyPress(e);
            Grid.DragEnter += (s, e) => OnDragEnter(e);
            Grid.DragOver += (s, e) => OnDragOver(e);
            Grid.DragDrop += (s, e) => OnDragDrop(e);
            Grid.GotFocus += (s, e) => OnGotFocus(e);
            // what the program paints on the grid control lands on the shown grid
            Grid.Paint += (s, e) => OnPaint(e);
        }

        public override bool AllowDrop { get => base.AllowDrop; set { base.AllowDrop = value; Grid.AllowDrop = value; } }

        public object DataSource { get => dataSource; set { dataSource = value; Bind(); } }
        public string DataMember { get => dataMember; set { dataMember = value ?? ""; Bind(); } }

        /// <summary>The view that shows the data; it is added to the view collection.</summary>
        public BaseView MainView {
            get => mainView;
            set {
                mainView = value;
                if (value != null && !ViewCollection.Contains(value)) ViewCollection.Add(value);
                if (value != null) value.GridControl = this;
                Bind();
            }
        }
        public BaseView DefaultView => mainView;
        public BaseView FocusedView { get => mainView; set { } }
        public ViewRepositoryCollection ViewCollection { get; }
        public ViewRepositoryCollection Views => ViewCollection;
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public object MenuManager { get; set; }
        public bool UseEmbeddedNavigator { get; set; }
        public object ExternalRepository { get; set; }

        public void ForceInitialize() { Initializing = false; Bind(); }
        public void RefreshDataSource() => Bind();
        public void BeginUpdate() => Grid.SuspendLayout();
        public void EndUpdate() { Grid.ResumeLayout(); Grid.Invalidate(); }

        internal void Bind() { if (!Initializing) (mainView as GridView)?.Bind(); }

        public void BeginInit() { Initializing = true; }
        public void EndInit() { Initializing = false; Bind(); }

        /// <summary>Shows the main view's shown columns and rows as a printable table.</summary>
        public void ShowPrintPreview() {
            using (var dlg = new PrintPreviewDialog { Document = PrintDocument(), Width = 900, Height = 700 }) dlg.ShowDialog();
        }
        public void Print() { PrintDocument().Print(); }

        PrintDocument PrintDocument() {
            var view = mainView as GridView;
            var cols = view == null ? new List<Columns.GridColumn>() : view.VisibleColumns.ToList();
            int row = 0;
            var doc = new PrintDocument();
            doc.BeginPrint += (s, e) => row = 0;
            doc.PrintPage += (s, e) => {
                var g = e.Graphics; var m = e.MarginBounds; var font = Font;
                float total = Math.Max(1, cols.Sum(c => c.Width)), scale = m.Width / total;
                float lh = font.GetHeight(g) + 4, y = m.Top;
                Action<Func<Columns.GridColumn, string>, Font> line = (text, f) => {
                    float x = m.Left;
                    foreach (var c in cols) {
                        var r = new RectangleF(x, y, c.Width * scale, lh);
                        g.DrawString(text(c), f, Brushes.Black, r, new StringFormat { Trimming = StringTrimming.EllipsisCharacter, FormatFlags = StringFormatFlags.NoWrap });
                        x += r.Width;
                    }
                    y += lh;
                };
                using (var bold = new Font(font, FontStyle.Bold)) line(c => c.GetCaption(), bold);
                g.DrawLine(Pens.Black, m.Left, y, m.Right, y);
                while (view != null && row < view.RowCount && y + lh <= m.Bottom) { int h = row++; line(c => view.GetRowCellDisplayText(h, c), font); }
                e.HasMorePages = view != null && row < view.RowCount;
            };
            return doc;
        }

        protected override void Dispose(bool disposing) {
            if (disposing) foreach (var v in ViewCollection.ToList()) v.Dispose();
            base.Dispose(disposing);
        }
    }
}
