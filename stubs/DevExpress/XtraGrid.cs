// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.
// GridControl is a Control hosting a DataGridView that shows its MainView's columns; the view reads and
// writes the bound list itself, so data access works whether or not the control is shown.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Default, Custom }

    public partial class GridControl : Control, ISupportInitialize
    {
        public const int AutoFilterRowHandle = -2147483646;
        internal const int InvalidRowHandle = int.MinValue;

        internal readonly DataGridView Dgv;
        private object _dataSource;
        private string _dataMember = "";
        private BaseView _mainView;
        private IList _list;
        private object _listKey;      // the DataTable (or list) the current list was made from
        private DataView _ownView;    // a DataView this control made over a DataTable, sorted by SortInfo
        private int _initCount;
        private bool _pushing;

        public GridControl()
        {
            Size = new Size(400, 200);
            Dgv = new DataGridView
            {
                Dock = DockStyle.Fill,
                AutoGenerateColumns = false,
                ReadOnly = true,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                MultiSelect = false,
                RowHeadersWidth = 24,
                BackgroundColor = SystemColors.Window,
                ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize,
            };
            Dgv.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True;
            Dgv.CellFormatting += OnCellFormatting;
            Dgv.CellPainting += OnCellPainting;
            Dgv.CellMouseDown += OnCellMouseDown;
            Dgv.CellMouseClick += OnCellMouseClick;
            Dgv.MouseUp += OnGridMouseUp;
            Dgv.Click += (s, e) => { View?.RaiseClick(e); OnClick(e); };
            Dgv.DoubleClick += (s, e) => { View?.RaiseDoubleClick(e); OnDoubleClick(e); };
            Dgv.CurrentCellChanged += OnCurrentCellChanged;
            Dgv.DataBindingComplete += (s, e) => PushFocusLater();
            Dgv.DataError += (s, e) => e.ThrowException = false;
            Controls.Add(Dgv);
        }

        public object DataSource { get { return _dataSource; } set { _dataSource = value; Rebind(); } }
        public string DataMember { get { return _dataMember; } set { _dataMember = value ?? ""; Rebind(); } }

        public BaseView MainView
        {
            get { if (_mainView == null) MainView = new GridView(); return _mainView; }
            set
            {
                if (_mainView == value) return;
                _mainView = value;
                if (value != null)
                {
                    value.GridControl = this;
                    if (!ViewCollection.Contains(value)) ViewCollection.Add(value);
                }
                ApplySort();
                LayoutChanged();
            }
        }

        private global::DevExpress.XtraEditors.ControlNavigator _EmbeddedNavigator;
        public global::DevExpress.XtraEditors.ControlNavigator EmbeddedNavigator { get { return _EmbeddedNavigator ?? (_EmbeddedNavigator = new global::DevExpress.XtraEditors.ControlNavigator()); } }
        private RepositoryItemCollection _RepositoryItems;
        public RepositoryItemCollection RepositoryItems { get { return _RepositoryItems ?? (_RepositoryItems = new RepositoryItemCollection()); } }
        private readonly Repository.ViewRepositoryCollection _viewCollection = new Repository.ViewRepositoryCollection();
        public Repository.ViewRepositoryCollection ViewCollection { get { return _viewCollection; } }

        // Re-reads the data source: a replaced table is picked up, a refilled one is shown again.
        public void RefreshDataSource()
        {
            object key;
            Resolve(_dataSource, _dataMember, out key);
            if (!ReferenceEquals(key, _listKey)) Rebind();
            else if (_initCount == 0)
            {
                var cm = Dgv.DataSource != null && Dgv.BindingContext != null ? Dgv.BindingContext[Dgv.DataSource] as CurrencyManager : null;
                if (cm != null) cm.Refresh();
                Dgv.Invalidate();
                PushFocus();
            }
        }

        void ISupportInitialize.BeginInit() { _initCount++; }
        void ISupportInitialize.EndInit() { if (_initCount > 0 && --_initCount == 0) Rebind(); }

        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); Dgv.Focus(); }

        // ---- data ----
        internal IList DataList { get { return _list; } }
        internal bool IsMainView(BaseView view) { return _mainView == view; }
        private ColumnView View { get { return _mainView as ColumnView; } }

        private static IList Resolve(object src, string member, out object key)
        {
            key = src;
            if (src == null) return null;
            DataTable table = null;
            var ds = src as DataSet;
            if (ds != null) table = string.IsNullOrEmpty(member) ? (ds.Tables.Count > 0 ? ds.Tables[0] : null) : ds.Tables[member];
            else if (src is DataTable) table = (DataTable)src;
            if (ds != null || table != null) { key = table; return null; }   // the caller makes a DataView over the table
            try
            {
                if (!string.IsNullOrEmpty(member)) { var l = ListBindingHelper.GetList(src, member) as IList; key = l; return l; }
            }
            catch (ArgumentException) { key = null; return null; }
            var ls = src as IListSource;
            if (ls != null) { var l = ls.GetList(); key = l; return l; }
            return src as IList;
        }

        private void Rebind()
        {
            object key;
            IList list = Resolve(_dataSource, _dataMember, out key);
            var table = key as DataTable;
            if (table != null)
            {
                if (_ownView == null || _ownView.Table != table) _ownView = new DataView(table);
                list = _ownView;
            }
            else _ownView = null;
            _list = list;
            _listKey = key;
            if (_initCount > 0) return;
            ApplySort();
            if (!ReferenceEquals(Dgv.DataSource, _list)) Dgv.DataSource = _list;
            LayoutChanged();
        }

        // Sorts a DataView of this control's own by the view's SortInfo (row handles follow that order).
        internal void ApplySort()
        {
            var v = View;
            if (_ownView == null || v == null) return;
            var parts = v.SortInfo.Where(si => si.Column != null && si.SortOrder != Data.ColumnSortOrder.None
                                               && _ownView.Table.Columns.Contains(si.Column.FieldName))
                          .Select(si => "[" + si.Column.FieldName + "]" + (si.SortOrder == Data.ColumnSortOrder.Ascending ? " ASC" : " DESC"));
            try { _ownView.Sort = string.Join(", ", parts); } catch (Exception) { }
        }

        // ---- layout: one DataGridView column per view column, hidden ones invisible ----
        internal void LayoutChanged()
        {
            if (_initCount > 0) return;
            var v = View;
            if (v != null && v.IsLocked) return;
            Dgv.Columns.Clear();
            if (v == null) return;
            var props = _list != null ? ListBindingHelper.GetListItemProperties(_list) : null;
            if (v.Columns.Count == 0 && props != null && props.Count > 0) { v.PopulateColumns(props); return; }
            var shown = v.ShownColumns().ToList();
            var gv = v as GridView;
            var cols = new System.Collections.Generic.List<DataGridViewColumn>();
            foreach (GridColumn c in v.Columns)
            {
                var pd = props != null && !string.IsNullOrEmpty(c.FieldName) ? props.Find(c.FieldName, true) : null;
                var t = pd == null ? null : (Nullable.GetUnderlyingType(pd.PropertyType) ?? pd.PropertyType);
                DataGridViewColumn dc = t == typeof(bool) ? (DataGridViewColumn)new DataGridViewCheckBoxColumn() : new DataGridViewTextBoxColumn();
                dc.DataPropertyName = pd != null ? pd.Name : (c.FieldName ?? "");
                dc.Name = string.IsNullOrEmpty(c.Name) ? (c.FieldName ?? "") : c.Name;
                dc.HeaderText = v.HeaderText(c);
                dc.MinimumWidth = 5;
                dc.Width = Math.Max(c.Width, 5);
                // ColumnAutoWidth: the columns share the width in proportion, fixed ones keep theirs
                if (gv != null && gv.OptionsView.ColumnAutoWidth && !c.OptionsColumn.FixedWidth)
                {
                    dc.FillWeight = Math.Min(Math.Max(c.Width, 5), 2000);
                    dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
                }
                dc.Tag = c;
                dc.Visible = shown.Contains(c);
                // Clicking a text column header sorts through the DataGridView, which reorders a
                // bound DataView, and so the row handles, without changing the view's SortInfo;
                // the next ApplySort puts the SortInfo order back. In DevExpress a header click
                // changes SortInfo itself.
                if (dc is DataGridViewTextBoxColumn) dc.SortMode = DataGridViewColumnSortMode.Automatic;
                cols.Add(dc);
            }
            Dgv.Columns.AddRange(cols.ToArray());
            int i = 0;
            foreach (var c in shown) cols.First(dc => dc.Tag == c).DisplayIndex = i++;
            if (gv != null) ApplyLook(gv);
            PushFocus();
        }

        // Row and header heights and fonts of the view, as far as a DataGridView has them.
        private void ApplyLook(GridView gv)
        {
            // Only the fonts of Appearance.Row and Appearance.HeaderPanel reach the DataGridView;
            // their colors and the GroupRow appearance are not applied, though DevExpress paints
            // rows and headers with them.
            if (gv.Appearance.Row.Font != null) Dgv.DefaultCellStyle.Font = gv.Appearance.Row.Font;
            if (gv.Appearance.HeaderPanel.Font != null) Dgv.ColumnHeadersDefaultCellStyle.Font = gv.Appearance.HeaderPanel.Font;
            if (gv.HeaderHeight > 0)
            {
                Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing;
                Dgv.ColumnHeadersHeight = gv.HeaderHeight;
            }
            if (gv.RowHeight > 0)
            {
                Dgv.RowTemplate.Height = gv.RowHeight;
                foreach (DataGridViewRow r in Dgv.Rows) if (r.Height != gv.RowHeight) r.Height = gv.RowHeight;
            }
        }

        private GridColumn ColumnAt(int index) { return index >= 0 && index < Dgv.Columns.Count ? Dgv.Columns[index].Tag as GridColumn : null; }

        // ---- focus: the view's FocusedRowHandle is the truth, the DataGridView's current row follows it ----
        internal void PushFocus()
        {
            var v = View;
            if (v == null || IsDisposed) return;
            int h = v.FocusedRowHandle;
            _pushing = true;
            try
            {
                if (h >= 0 && h < Dgv.Rows.Count)
                {
                    var first = Dgv.Columns.Cast<DataGridViewColumn>().Where(c => c.Visible).OrderBy(c => c.DisplayIndex).FirstOrDefault();
                    if (first != null && (Dgv.CurrentCell == null || Dgv.CurrentCell.RowIndex != h))
                        Dgv.CurrentCell = Dgv.Rows[h].Cells[first.Index];
                }
                else if (Dgv.CurrentCell != null) { Dgv.CurrentCell = null; Dgv.ClearSelection(); }
            }
            catch (Exception) { }
            finally { _pushing = false; }
        }

        private void PushFocusLater()
        {
            if (IsHandleCreated) BeginInvoke((Action)PushFocus); else PushFocus();
        }

        internal void InvalidateRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < Dgv.Rows.Count) Dgv.InvalidateRow(rowHandle); }
        internal void SelectRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < Dgv.Rows.Count) Dgv.Rows[rowHandle].Selected = true; }

        internal int BestWidth(GridColumn column)
        {
            var v = View;
            int w = TextRenderer.MeasureText(v != null ? v.HeaderText(column) : column.Caption, Dgv.ColumnHeadersDefaultCellStyle.Font ?? Font).Width;
            if (v != null)
                for (int h = 0; h < Math.Min(v.RowCount, 1000); h++)
                    w = Math.Max(w, TextRenderer.MeasureText(v.GetRowCellDisplayText(h, column), Dgv.DefaultCellStyle.Font ?? Font).Width);
            return w + 12;
        }

        // ---- the DataGridView's events raised as the view's ----
        private void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            var v = View;
            var c = ColumnAt(e.ColumnIndex);
            if (v == null || c == null || e.RowIndex < 0) return;
            if (!(Dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn))
            {
                e.Value = v.GetDisplayText(e.RowIndex, c, v.GetRowCellValue(e.RowIndex, c));
                e.FormattingApplied = true;
            }
            var gv = v as GridView;
            if (gv == null) return;
            var a = gv.RaiseRowCellStyle(e.RowIndex, c);
            if (a == null) return;
            // Only BackColor, ForeColor and Font from the RowCellStyle handler are applied; any
            // other appearance setting a handler makes has no effect here, unlike in DevExpress.
            if (!a.BackColor.IsEmpty) e.CellStyle.BackColor = a.BackColor;
            if (!a.ForeColor.IsEmpty) e.CellStyle.ForeColor = a.ForeColor;
            if (a.Font != null) e.CellStyle.Font = a.Font;
        }

        // A cell whose CustomRowCellEdit hands over a bare RepositoryItem has no editor: it shows empty.
        private void OnCellPainting(object sender, DataGridViewCellPaintingEventArgs e)
        {
            var gv = _mainView as GridView;
            var c = ColumnAt(e.ColumnIndex);
            if (gv == null || c == null || e.RowIndex < 0) return;
            var item = gv.RaiseCustomRowCellEdit(e.RowIndex, c);
            // Only a bare RepositoryItem changes anything; any other item a handler returns is
            // ignored and the cell keeps its normal text, whereas DevExpress paints and edits the
            // cell with the returned editor.
            if (item != null && item.GetType() == typeof(RepositoryItem))
            {
                e.PaintBackground(e.ClipBounds, (e.State & DataGridViewElementStates.Selected) != 0);
                e.Handled = true;
            }
        }

        private void OnCellMouseDown(object sender, DataGridViewCellMouseEventArgs e)
        {
            var v = View;
            if (v != null && e.RowIndex >= 0 && e.Button == MouseButtons.Left) v.FocusFromUser(e.RowIndex);
        }

        private void OnCellMouseClick(object sender, DataGridViewCellMouseEventArgs e)
        {
            var gv = _mainView as GridView;
            // X and Y come from the DataGridView cell event and are relative to the clicked cell,
            // not to the grid control as in DevExpress, where handlers often pass e.Location to
            // hit testing.
            if (gv != null && e.RowIndex >= 0) gv.RaiseRowClick(new RowClickEventArgs(e.Button, e.Clicks, e.X, e.Y, e.RowIndex));
        }

        private void OnGridMouseUp(object sender, MouseEventArgs e)
        {
            var gv = _mainView as GridView;
            if (gv == null || e.Button != MouseButtons.Right) return;
            var ht = Dgv.HitTest(e.X, e.Y);
            if (ht.RowIndex >= 0 && (ht.Type == DataGridViewHitTestType.Cell || ht.Type == DataGridViewHitTestType.RowHeader))
                gv.RaisePopupMenuShowing(new PopupMenuShowingEventArgs(GridMenuType.Row, new GridHitInfo(true, ht.RowIndex)));
            else if (ht.Type == DataGridViewHitTestType.ColumnHeader)
                gv.RaisePopupMenuShowing(new PopupMenuShowingEventArgs(GridMenuType.Column, new GridHitInfo(false, InvalidRowHandle)));
        }

        private void OnCurrentCellChanged(object sender, EventArgs e)
        {
            var v = View;
            if (!_pushing && v != null && Dgv.CurrentCell != null && Dgv.Focused) v.FocusFromUser(Dgv.CurrentCell.RowIndex);
        }
    }
}
