// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.Grid.
// The GridView's events are raised by its GridControl from the hosted DataGridView's mouse and paint events.
using System;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Grid
{
    public delegate void CustomRowCellEditEventHandler(object sender, CustomRowCellEditEventArgs e);
    public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);
    public delegate void RowCellStyleEventHandler(object sender, RowCellStyleEventArgs e);
    public delegate void RowClickEventHandler(object sender, RowClickEventArgs e);

    public enum DrawFocusRectStyle { CellFocus, RowFocus, None }
    public enum GridMenuType { Column, Row }

    public class GridView : ColumnView
    {
        public GridView() { }
        public GridView(GridControl ownerGrid) { GridControl = ownerGrid; }
        protected override string ViewName { get { return "GridView"; } }

        private readonly GridViewAppearances _appearance = new GridViewAppearances();
        public GridViewAppearances Appearance { get { return _appearance; } }
        private readonly GridOptionsBehavior _optionsBehavior = new GridOptionsBehavior();
        public GridOptionsBehavior OptionsBehavior { get { return _optionsBehavior; } }
        private readonly GridOptionsSelection _optionsSelection = new GridOptionsSelection();
        public GridOptionsSelection OptionsSelection { get { return _optionsSelection; } }
        private readonly GridOptionsView _optionsView = new GridOptionsView();
        public GridOptionsView OptionsView { get { return _optionsView; } }

        private int _columnPanelRowHeight = -1, _rowHeight = -1;
        public int ColumnPanelRowHeight { get { return _columnPanelRowHeight; } set { _columnPanelRowHeight = value; LayoutChanged(); } }
        public int DetailHeight { get; set; } = 350;
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public int GroupRowHeight { get; set; } = -1;
        public int RowHeight { get { return _rowHeight; } set { _rowHeight = value; LayoutChanged(); } }
        internal virtual int HeaderHeight { get { return _columnPanelRowHeight; } }

        public event CustomRowCellEditEventHandler CustomRowCellEdit;
        public event PopupMenuShowingEventHandler PopupMenuShowing;
        public event RowCellStyleEventHandler RowCellStyle;
        public event RowClickEventHandler RowClick;

        internal RepositoryItem RaiseCustomRowCellEdit(int rowHandle, GridColumn column)
        {
            var h = CustomRowCellEdit;
            if (h == null) return null;
            var e = new CustomRowCellEditEventArgs(rowHandle, column);
            h(this, e);
            return e.RepositoryItem;
        }
        internal AppearanceObject RaiseRowCellStyle(int rowHandle, GridColumn column)
        {
            var h = RowCellStyle;
            if (h == null) return null;
            // The handler gets a new, empty AppearanceObject, and only what it sets there takes
            // effect; in DevExpress e.Appearance already carries the cell's current appearance
            // settings.
            var e = new RowCellStyleEventArgs(rowHandle, column);
            h(this, e);
            return e.Appearance;
        }
        internal void RaisePopupMenuShowing(PopupMenuShowingEventArgs e) { var h = PopupMenuShowing; if (h != null) h(this, e); }
        internal void RaiseRowClick(RowClickEventArgs e) { var h = RowClick; if (h != null) h(this, e); }
    }

    public class GridOptionsBehavior
    {
        public bool AutoExpandAllGroups { get; set; }
        /// <summary>
        /// Editable is stored but never read: the hosted DataGridView is read-only, so users can't
        /// edit cells whatever this is set to, unlike DevExpress, where true lets them edit.
        /// </summary>
        public bool Editable { get; set; } = true;
    }
    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
    }
    public class GridOptionsView
    {
        public bool ColumnAutoWidth { get; set; } = true;
        public DefaultBoolean ColumnHeaderAutoHeight { get; set; }
        /// <summary>
        /// ShowAutoFilterRow, ShowGroupPanel and AutoExpandAllGroups are stored but never read: no
        /// auto filter row, group panel or grouping exists here, although in DevExpress
        /// ShowGroupPanel defaults to true and shows the panel.
        /// </summary>
        public bool ShowAutoFilterRow { get; set; }
        public bool ShowGroupPanel { get; set; } = true;
    }
    public class GridViewAppearances
    {
        private AppearanceObject _groupRow, _headerPanel, _row;
        public AppearanceObject GroupRow { get { return _groupRow ?? (_groupRow = new AppearanceObject()); } }
        public AppearanceObject HeaderPanel { get { return _headerPanel ?? (_headerPanel = new AppearanceObject()); } }
        public AppearanceObject Row { get { return _row ?? (_row = new AppearanceObject()); } }
    }

    public class CustomRowCellEditEventArgs : EventArgs
    {
        internal CustomRowCellEditEventArgs(int rowHandle, GridColumn column) { RowHandle = rowHandle; Column = column; }
        public GridColumn Column { get; private set; }
        public int RowHandle { get; private set; }
        public RepositoryItem RepositoryItem { get; set; }
    }

    public class RowCellStyleEventArgs : EventArgs
    {
        internal RowCellStyleEventArgs(int rowHandle, GridColumn column) { RowHandle = rowHandle; Column = column; Appearance = new AppearanceObject(); }
        public AppearanceObject Appearance { get; private set; }
        public GridColumn Column { get; private set; }
        public int RowHandle { get; private set; }
    }

    public class PopupMenuShowingEventArgs : EventArgs
    {
        internal PopupMenuShowingEventArgs(GridMenuType menuType, GridHitInfo hitInfo) { MenuType = menuType; HitInfo = hitInfo; }
        public GridHitInfo HitInfo { get; private set; }
        public GridMenuType MenuType { get; private set; }
    }

    public class RowClickEventArgs : MouseEventArgs
    {
        internal RowClickEventArgs(MouseButtons button, int clicks, int x, int y, int rowHandle) : base(button, clicks, x, y, 0) { RowHandle = rowHandle; }
        public int RowHandle { get; private set; }
    }
}
