// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.DataAccess.ConnectionParameters,
// only the types and members that the program uses.
namespace DevExpress.DataAccess.ConnectionParameters
{
    public class CustomStringConnectionParameters
    {
        public string ConnectionString { get; set; }
    }
    public class DataConnectionParametersBase
    {
    }
    public class MsSqlConnectionParameters
    {
    }
}
