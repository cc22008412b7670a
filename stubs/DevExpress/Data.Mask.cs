// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Data.Mask,
// only the types and members that the program uses.
namespace DevExpress.Data.Mask
{
    public class NumericMaskManager
    {
    }
}
