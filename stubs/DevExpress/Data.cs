// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.Data.
namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending }
    public interface IDataColumnInfo { }
}
