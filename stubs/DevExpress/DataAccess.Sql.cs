// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.DataAccess.Sql,
// only the types and members that the program uses.
namespace DevExpress.DataAccess.Sql
{
    public class AllColumns
    {
        private global::DevExpress.DataAccess.Sql.Table _Table;
        public global::DevExpress.DataAccess.Sql.Table Table { get { return _Table ?? (_Table = new global::DevExpress.DataAccess.Sql.Table()); } set { _Table = value; } }
    }
    public class ColumnCollection
    {
        public object Add(global::DevExpress.DataAccess.Sql.AllColumns p0) { return default(object); }
    }
    public class SelectQuery
    {
        private global::DevExpress.DataAccess.Sql.ColumnCollection _Columns;
        public global::DevExpress.DataAccess.Sql.ColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.DataAccess.Sql.ColumnCollection()); } set { _Columns = value; } }
        private global::DevExpress.DataAccess.Sql.TableCollection _Tables;
        public global::DevExpress.DataAccess.Sql.TableCollection Tables { get { return _Tables ?? (_Tables = new global::DevExpress.DataAccess.Sql.TableCollection()); } set { _Tables = value; } }
    }
    public class SqlQuery
    {
        public string Name { get; set; }
    }
    public class SqlQueryCollection : System.Collections.Generic.List<global::DevExpress.DataAccess.Sql.SqlQuery>
    {
        public object AddRange(global::DevExpress.DataAccess.Sql.SqlQuery[] p0) { return default(object); }
    }
    public class Table
    {
        public string MetaSerializable { get; set; }
        public string Name { get; set; }
    }
    public class TableCollection
    {
        public object Add(global::DevExpress.DataAccess.Sql.Table p0) { return default(object); }
    }
}
