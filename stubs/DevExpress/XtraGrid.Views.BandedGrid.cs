// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.BandedGrid.
// Bands are kept as a tree; the hosted DataGridView shows the columns in band order, each header prefixed with
// its bands' captions ("Steuerung / Wiederaufnahme / am"). A column in no band is not shown.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    /// <summary>
    /// OwnerBand is an internal field here, set and cleared only by a band's Columns collection;
    /// DevExpress exposes OwnerBand on BandedGridColumn as a public property that code can read or
    /// assign to move the column.
    /// </summary>
    public class BandedGridColumn : GridColumn
    {
        internal GridBand OwnerBand;
    }

    public class BandedGridColumnCollection : GridColumnCollection
    {
        internal BandedGridColumnCollection(BandedGridView view) : base(view) { }
        public new BandedGridColumn this[int index] { get { return (BandedGridColumn)base[index]; } }
        public new BandedGridColumn this[string fieldName] { get { return (BandedGridColumn)base[fieldName]; } }
        public void AddRange(BandedGridColumn[] columns) { base.AddRange(columns); }
    }

    public class BandedGridView : global::DevExpress.XtraGrid.Views.Grid.GridView
    {
        private readonly GridBandCollection _bands;
        public BandedGridView() { _bands = new GridBandCollection(this, null); }
        protected override string ViewName { get { return "BandedGridView"; } }
        internal override GridColumnCollection CreateColumnCollection() { return new BandedGridColumnCollection(this); }

        private int _bandPanelRowHeight = -1;
        public int BandPanelRowHeight { get { return _bandPanelRowHeight; } set { _bandPanelRowHeight = value; LayoutChanged(); } }
        /// <summary>
        /// DevExpress draws bands in a separate band panel above the column headers; here
        /// BandPanelRowHeight is added to the column header height instead, and only when
        /// ColumnPanelRowHeight is positive, so that the headers have room for the band captions.
        /// </summary>
        internal override int HeaderHeight { get { return base.HeaderHeight > 0 ? base.HeaderHeight + System.Math.Max(_bandPanelRowHeight, 0) : -1; } }
        public GridBandCollection Bands { get { return _bands; } }
        public new BandedGridColumnCollection Columns { get { return (BandedGridColumnCollection)base.Columns; } }

        internal override IEnumerable<GridColumn> ShownColumns()
        {
            if (_bands.Count == 0) return base.ShownColumns();
            var result = new List<GridColumn>();
            AddShown(_bands, result);
            return result;
        }
        private static void AddShown(GridBandCollection bands, List<GridColumn> result)
        {
            foreach (var b in bands.OrderBy(b => b.VisibleIndex < 0 ? int.MaxValue : b.VisibleIndex))
            {
                result.AddRange(b.Columns.Where(c => c.Visible));
                AddShown(b.Children, result);
            }
        }

        /// <summary>
        /// DevExpress shows band captions in their own header row; here the loop walks up from the
        /// owner band and puts each caption in front, so column "am" in band "Wiederaufnahme" under
        /// band "Steuerung" gives "Steuerung / Wiederaufnahme / am".
        /// </summary>
        internal override string HeaderText(GridColumn column)
        {
            var text = base.HeaderText(column);
            var bc = column as BandedGridColumn;
            for (var b = bc != null ? bc.OwnerBand : null; b != null; b = b.ParentBand)
                if (!string.IsNullOrWhiteSpace(b.Caption)) text = b.Caption.Trim() + " / " + text;
            return text;
        }
    }

    public class GridBand
    {
        private string _caption = "";
        internal BandedGridView View;
        internal GridBand ParentBand;

        public GridBand()
        {
            Children = new GridBandCollection(null, this);
            Columns = new GridBandColumnCollection(this);
        }

        private AppearanceObjectEx _appearanceHeader;
        public AppearanceObjectEx AppearanceHeader { get { return _appearanceHeader ?? (_appearanceHeader = new AppearanceObjectEx()); } }
        public string Caption { get { return _caption; } set { _caption = value ?? ""; Changed(); } }
        public GridBandCollection Children { get; private set; }
        public GridBandColumnCollection Columns { get; private set; }
        public int MinWidth { get; set; } = 20;
        public string Name { get; set; } = "";
        private readonly OptionsBand _optionsBand = new OptionsBand();
        public OptionsBand OptionsBand { get { return _optionsBand; } }
        private int _visibleIndex = -1;
        public int VisibleIndex { get { return _visibleIndex; } set { _visibleIndex = value; Changed(); } }
        public int Width { get; set; } = 75;

        internal void SetView(BandedGridView view)
        {
            View = view;
            foreach (var b in Children) b.SetView(view);
        }
        internal void Changed() { if (View != null) View.LayoutChanged(); }
    }

    public class GridBandCollection : Collection<GridBand>
    {
        private readonly BandedGridView _view;
        private readonly GridBand _owner;
        internal GridBandCollection(BandedGridView view, GridBand owner) { _view = view; _owner = owner; }
        private BandedGridView View { get { return _owner != null ? _owner.View : _view; } }

        public void AddRange(GridBand[] bands) { foreach (var b in bands) Add(b); }

        protected override void InsertItem(int index, GridBand item)
        {
            base.InsertItem(index, item);
            item.ParentBand = _owner;
            item.SetView(View);
            item.Changed();
        }
        protected override void RemoveItem(int index)
        {
            var b = this[index];
            base.RemoveItem(index);
            b.ParentBand = null;
            b.SetView(null);
            if (View != null) View.LayoutChanged();
        }
    }

    public class GridBandColumnCollection : Collection<BandedGridColumn>
    {
        private readonly GridBand _band;
        internal GridBandColumnCollection(GridBand band) { _band = band; }

        protected override void InsertItem(int index, BandedGridColumn item)
        {
            if (item.OwnerBand != null && item.OwnerBand != _band) item.OwnerBand.Columns.Remove(item);
            base.InsertItem(index, item);
            item.OwnerBand = _band;
            _band.Changed();
        }
        protected override void RemoveItem(int index)
        {
            this[index].OwnerBand = null;
            base.RemoveItem(index);
            _band.Changed();
        }
    }

    public class OptionsBand
    {
        public bool AllowSize { get; set; } = true;
        public bool FixedWidth { get; set; }
    }
}
