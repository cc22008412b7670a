// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Data,
// only the types and members that the program uses.
namespace DevExpress.Data
{
    public enum ColumnSortOrder { Ascending, None }
    public interface IDataColumnInfo { }
}
