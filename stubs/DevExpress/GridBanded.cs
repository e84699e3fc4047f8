// Stand-in for the DevExpress banded grid view (see README.md): a grid view whose columns are shown grouped under
// their bands, band by band, with the band's caption above the column's.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.BandedGrid {
    public partial class BandedGridColumn : GridColumn {
        public GridBand OwnerBand { get; internal set; }
        public int RowIndex { get; set; }
        public int ColVIndex { get; set; }
        public bool AutoFillDown { get; set; }
    }

    public partial class GridBandColumnCollection : Collection<BandedGridColumn> {
        readonly GridBand band;
        internal GridBandColumnCollection(GridBand band) { this.band = band; }
        protected override void InsertItem(int index, BandedGridColumn item) {
            item.OwnerBand?.Columns.Remove(item);
            base.InsertItem(index, item); item.OwnerBand = band; band.View?.LayoutColumns();
        }
        protected override void RemoveItem(int index) { this[index].OwnerBand = null; base.RemoveItem(index); band.View?.LayoutColumns(); }
    }

    public partial class OptionsBand {
        public bool AllowMove { get; set; } = true;
        public bool AllowSize { get; set; } = true;
        public bool ShowCaption { get; set; } = true;
        public bool FixedWidth { get; set; }
    }

    public partial class GridBand : Component {
        public GridBand() { Columns = new GridBandColumnCollection(this); Children = new GridBandCollection(null); }
        internal BandedGridView View;
        public string Name { get; set; } = "";
        public string Caption { get; set; } = "";
        public bool Visible { get; set; } = true;
        public int VisibleIndex { get; set; }
        int width = 75;
        /// <summary>The width of its shown columns together (its own width while it shows none).</summary>
        public int Width { get => Columns.Any(c => c.Visible) ? Columns.Where(c => c.Visible).Sum(c => c.Width) : width; set => width = value; }
        public int MinWidth { get; set; }
        public object Tag { get; set; }
        public FixedStyle Fixed { get; set; }
        public GridBandColumnCollection Columns { get; }
        public GridBandCollection Children { get; }
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsBand OptionsBand { get; } = new OptionsBand();
    }

    public partial class GridBandCollection : Collection<GridBand> {
        readonly BandedGridView view;
        internal GridBandCollection(BandedGridView view) { this.view = view; }
        public GridBand this[string name] => this.FirstOrDefault(b => b.Name == name);
        public void AddRange(GridBand[] bands) { foreach (var b in bands) Add(b); }
        public GridBand AddBand(string caption) { var b = new GridBand { Caption = caption }; Add(b); return b; }
        protected override void InsertItem(int index, GridBand item) { base.InsertItem(index, item); item.View = view; view?.LayoutColumns(); }
    }

    public partial class BandedGridView : GridView {
        public BandedGridView() { Bands = new GridBandCollection(this); }
        public GridBandCollection Bands { get; }

        /// <summary>Visible columns band by band (bands in their order), each band's columns in visible order.</summary>
        internal override List<GridColumn> ShownColumns() {
            var shown = base.ShownColumns();
            var bands = Bands.Where(b => b.Visible).ToList();
            return shown.OrderBy(c => c is BandedGridColumn bc && bc.OwnerBand != null && bands.Contains(bc.OwnerBand) ? bands.IndexOf(bc.OwnerBand) : bands.Count)
                .ThenBy(c => c.VisibleIndex).ToList();
        }
        internal override string HeaderText(GridColumn c) {
            var band = (c as BandedGridColumn)?.OwnerBand;
            var text = base.HeaderText(c);
            return band != null && band.Caption.Length > 0 && band.OptionsBand.ShowCaption && OptionsView.ShowBands ? band.Caption + "\n" + text : text;
        }
    }

    public partial class AdvBandedGridView : BandedGridView { }
}
