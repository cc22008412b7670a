// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Portable.Input.
namespace DevExpress.Portable.Input
{
    // A mouse cursor in a platform-neutral form (returned by the rich edit mouse cursor calculator).
    public interface IPortableCursor { }
}
