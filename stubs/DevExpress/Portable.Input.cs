// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Portable.Input,
// only the types and members that the program uses.
namespace DevExpress.Portable.Input
{
    public interface IPortableCursor { }
}
