// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.Base.
// A ColumnView reads and writes the rows of its GridControl's bound list; row handles are the indexes
// 0..RowCount-1 of that list in its current (sorted) order.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.XtraGrid.Columns;

namespace DevExpress.XtraGrid.Views.Base
{
    public delegate void CustomColumnDisplayTextEventHandler(object sender, CustomColumnDisplayTextEventArgs e);

    public abstract class BaseView : Component, ISupportInitialize
    {
        private int _updateCount, _initCount;

        public GridControl GridControl { get; set; }
        public string Name { get; set; }
        public virtual int RowCount { get { return 0; } }
        protected virtual string ViewName { get { return "BaseView"; } }

        public void BeginUpdate() { _updateCount++; }
        public void EndUpdate() { if (_updateCount > 0 && --_updateCount == 0) LayoutChanged(); }
        public void Focus() { if (GridControl != null) GridControl.Dgv.Focus(); }

        public event EventHandler Click;
        public event EventHandler DoubleClick;
        internal void RaiseClick(EventArgs e) { var h = Click; if (h != null) h(this, e); }
        internal void RaiseDoubleClick(EventArgs e) { var h = DoubleClick; if (h != null) h(this, e); }

        void ISupportInitialize.BeginInit() { _initCount++; }
        void ISupportInitialize.EndInit() { if (_initCount > 0 && --_initCount == 0) LayoutChanged(); }

        internal bool IsLocked { get { return _updateCount > 0 || _initCount > 0; } }
        internal void LayoutChanged()
        {
            if (!IsLocked && GridControl != null && GridControl.IsMainView(this)) GridControl.LayoutChanged();
        }
    }

    public class ColumnView : BaseView
    {
        private readonly GridColumnCollection _columns;
        private readonly GridColumnSortInfoCollection _sortInfo;
        private int _focused = GridControl.InvalidRowHandle;

        public ColumnView()
        {
            _columns = CreateColumnCollection();
            _sortInfo = new GridColumnSortInfoCollection(this);
        }
        internal virtual GridColumnCollection CreateColumnCollection() { return new GridColumnCollection(this); }

        public GridColumnCollection Columns { get { return _columns; } }
        public GridColumnSortInfoCollection SortInfo { get { return _sortInfo; } }

        private IList List { get { return GridControl != null ? GridControl.DataList : null; } }
        public override int RowCount { get { var l = List; return l != null ? l.Count : 0; } }

        public int FocusedRowHandle
        {
            get
            {
                if (_focused == GridControl.AutoFilterRowHandle) return _focused;
                int n = RowCount;
                if (n == 0) return GridControl.InvalidRowHandle;
                return _focused < 0 ? 0 : Math.Min(_focused, n - 1);
            }
            set
            {
                int n = RowCount;
                _focused = value >= 0 && value >= n ? (n > 0 ? n - 1 : GridControl.InvalidRowHandle) : value;
                if (GridControl != null) GridControl.PushFocus();
            }
        }
        internal void FocusFromUser(int rowHandle) { _focused = rowHandle; }

        // ---- rows and cells ----
        private object GetRow(int rowHandle)
        {
            var l = List;
            return l != null && rowHandle >= 0 && rowHandle < l.Count ? l[rowHandle] : null;
        }

        private PropertyDescriptor FindField(string fieldName)
        {
            var l = List;
            if (l == null || string.IsNullOrEmpty(fieldName)) return null;
            var props = ListBindingHelper.GetListItemProperties(l);
            return props.Find(fieldName, false) ?? props.Find(fieldName, true);
        }

        public DataRow GetDataRow(int rowHandle)
        {
            var row = GetRow(rowHandle);
            var drv = row as DataRowView;
            return drv != null ? drv.Row : row as DataRow;
        }

        public object GetRowCellValue(int rowHandle, string fieldName)
        {
            var row = GetRow(rowHandle);
            if (row == null) return null;
            var pd = FindField(fieldName);
            return pd != null ? pd.GetValue(row) : null;
        }

        public object GetRowCellValue(int rowHandle, GridColumn column)
        {
            return column == null ? null : GetRowCellValue(rowHandle, column.FieldName);
        }

        public void SetRowCellValue(int rowHandle, GridColumn column, object value)
        {
            var row = GetRow(rowHandle);
            var pd = column == null || row == null ? null : FindField(column.FieldName);
            if (pd == null || pd.IsReadOnly) return;
            pd.SetValue(row, ConvertTo(value, pd.PropertyType, row is DataRowView));
            var eo = row as IEditableObject;
            if (eo != null) eo.EndEdit();
            if (GridControl != null) GridControl.InvalidateRow(rowHandle);
        }

        public void SetFocusedRowCellValue(GridColumn column, object value) { SetRowCellValue(FocusedRowHandle, column, value); }

        private static object ConvertTo(object value, Type type, bool dbNull)
        {
            if (value == null || value is DBNull) return dbNull ? (object)DBNull.Value : null;
            var t = Nullable.GetUnderlyingType(type) ?? type;
            if (t.IsInstanceOfType(value) || !(value is IConvertible) || !typeof(IConvertible).IsAssignableFrom(t)) return value;
            try { return Convert.ChangeType(value, t, CultureInfo.CurrentCulture); }
            catch (Exception) { return value; }
        }

        public string GetRowCellDisplayText(int rowHandle, GridColumn column)
        {
            if (column == null || GetRow(rowHandle) == null) return "";
            return GetDisplayText(rowHandle, column, GetRowCellValue(rowHandle, column));
        }

        internal string GetDisplayText(int rowHandle, GridColumn column, object value)
        {
            string text;
            if (value == null || value is DBNull || value is byte[]) text = "";
            else if (value is DateTime) text = ((DateTime)value).ToString("d", CultureInfo.CurrentCulture);
            else text = Convert.ToString(value, CultureInfo.CurrentCulture);
            var h = CustomColumnDisplayText;
            if (h != null)
            {
                var e = new CustomColumnDisplayTextEventArgs(column, value, text);
                h(this, e);
                text = e.DisplayText;
            }
            return text ?? "";
        }

        // The first row from startRowHandle on whose display text in column equals text, else an invalid handle.
        public int LocateByDisplayText(int startRowHandle, GridColumn column, string text)
        {
            for (int h = Math.Max(startRowHandle, 0); h < RowCount; h++)
                if (GetRowCellDisplayText(h, column) == text) return h;
            return GridControl.InvalidRowHandle;
        }

        public void RefreshRow(int rowHandle) { if (GridControl != null) GridControl.InvalidateRow(rowHandle); }
        public void SelectRow(int rowHandle) { if (GridControl != null) GridControl.SelectRow(rowHandle); }

        public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;

        // ---- find panel columns ----
        protected virtual List<IDataColumnInfo> GetFindToColumnsCollection()
        {
            return ShownColumns().Select(CreateIDataColumnInfoForFilter).ToList();
        }
        protected IDataColumnInfo CreateIDataColumnInfoForFilter(GridColumn column) { return new ColumnInfo(column); }
        private sealed class ColumnInfo : IDataColumnInfo
        {
            internal readonly GridColumn Column;
            internal ColumnInfo(GridColumn column) { Column = column; }
        }

        // ---- layout, used by GridControl ----
        internal virtual IEnumerable<GridColumn> ShownColumns()
        {
            return _columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex);   // OrderBy is stable
        }
        internal virtual string HeaderText(GridColumn column)
        {
            return string.IsNullOrEmpty(column.Caption) ? (column.FieldName ?? "") : column.Caption;
        }
        internal int NextVisibleIndex() { return _columns.Where(c => c.Visible).Select(c => c.VisibleIndex + 1).DefaultIfEmpty(0).Max(); }

        // With no columns of its own, the view shows every field of the data source (as DevExpress does).
        internal void PopulateColumns(PropertyDescriptorCollection props)
        {
            BeginUpdate();
            int i = 0;
            foreach (PropertyDescriptor pd in props)
                _columns.Add(new GridColumn { FieldName = pd.Name, Name = "col" + pd.Name, VisibleIndex = i++ });
            EndUpdate();
        }

        internal void SortChanged() { if (GridControl != null) GridControl.ApplySort(); }
    }

    public class CustomColumnDisplayTextEventArgs : EventArgs
    {
        internal CustomColumnDisplayTextEventArgs(GridColumn column, object value, string displayText)
        {
            Column = column; Value = value; DisplayText = displayText;
        }
        public GridColumn Column { get; private set; }
        /// <summary>
        /// Value is internal in this stub, so handlers outside the assembly cannot read the cell
        /// value; in DevExpress it is a public property that handlers commonly use to build
        /// DisplayText.
        /// </summary>
        internal object Value { get; private set; }
        public string DisplayText { get; set; }
    }
}
