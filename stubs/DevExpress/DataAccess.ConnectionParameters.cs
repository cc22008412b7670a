// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace
// DevExpress.DataAccess.ConnectionParameters, only the types and members that the program uses.
namespace DevExpress.DataAccess.ConnectionParameters
{
    /// <summary>Base of every set of connection parameters that a data source can be given.</summary>
    public abstract class DataConnectionParametersBase
    {
    }

    /// <summary>A connection given as a whole connection string.</summary>
    public class CustomStringConnectionParameters : DataConnectionParametersBase
    {
        public CustomStringConnectionParameters() { }
        public CustomStringConnectionParameters(string connectionString) { ConnectionString = connectionString; }

        public string ConnectionString { get; set; }
    }

    /// <summary>SQL Server connection parameters; the program only creates an instance (designer code).</summary>
    public class MsSqlConnectionParameters : DataConnectionParametersBase
    {
        public string ServerName { get; set; }
        public string DatabaseName { get; set; }
    }
}
