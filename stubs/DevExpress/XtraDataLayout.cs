// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraDataLayout.
// The program uses DataLayoutControl only as a LayoutControl that holds another one.
namespace DevExpress.XtraDataLayout
{
    public class DataLayoutControl : DevExpress.XtraLayout.LayoutControl { }
}
