// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.DataAccess.Sql,
// only the types and members that the program uses. A SelectQuery turns itself into a plain T-SQL SELECT
// (ToSql), which DashboardSqlDataSource runs.
using System.Collections.Generic;
using System.Linq;

namespace DevExpress.DataAccess.Sql
{
    /// <summary>A named query of a SQL data source.</summary>
    public abstract class SqlQuery
    {
        public string Name { get; set; }

        /// <summary>The T-SQL text this query runs.</summary>
        public abstract string ToSql();
    }

    public class SqlQueryCollection : List<SqlQuery>
    {
    }

    /// <summary>A table or view that a query reads.</summary>
    public class Table
    {
        public Table() { }
        public Table(string name) { Name = name; }

        public string Name { get; set; }
        public string Alias { get; set; }
        /// <summary>The query designer's layout of the table (position and size); not used here.</summary>
        public string MetaSerializable { get; set; }

        internal string ActualName => string.IsNullOrEmpty(Alias) ? Name : Alias;
    }

    public class TableCollection : List<Table>
    {
    }

    /// <summary>A column expression of a SELECT.</summary>
    public abstract class Column
    {
        internal abstract string ToSql();
    }

    /// <summary>All columns of one table (<c>[Table].*</c>).</summary>
    public class AllColumns : Column
    {
        public AllColumns() { }
        public AllColumns(Table table) { Table = table; }

        public Table Table { get; set; }

        internal override string ToSql() => Table == null ? "*" : SelectQuery.Quote(Table.ActualName) + ".*";
    }

    public class ColumnCollection : List<Column>
    {
    }

    /// <summary>A SELECT of columns from tables. Only a single table (no joins) is supported.</summary>
    public class SelectQuery : SqlQuery
    {
        public SelectQuery() { }
        public SelectQuery(string name) { Name = name; }

        public ColumnCollection Columns { get; } = new ColumnCollection();
        public TableCollection Tables { get; } = new TableCollection();

        public override string ToSql()
        {
            if (Tables.Count == 0)
                throw new System.InvalidOperationException("The query '" + Name + "' reads no table.");
            if (Tables.Count > 1)
                throw new System.NotSupportedException("The query '" + Name + "' joins tables; the stand-in runs single-table queries only.");
            Table table = Tables[0];
            // One table with all its columns is the plain SELECT *.
            string columns = Columns.Count == 0 || (Columns.Count == 1 && Columns[0] is AllColumns)
                ? "*"
                : string.Join(", ", Columns.Select(c => c.ToSql()));
            string from = Quote(table.Name) + (string.IsNullOrEmpty(table.Alias) ? "" : " " + Quote(table.Alias));
            return "SELECT " + columns + " FROM " + from;
        }

        internal static string Quote(string name) => "[" + (name ?? "").Replace("]", "]]") + "]";
    }
}
