// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraSplashScreen,
// only the types and members that the program uses.
namespace DevExpress.XtraSplashScreen
{
    public class SplashScreen : System.Windows.Forms.Form
    {
    }
    public class SplashScreenManager : System.ComponentModel.Component
    {
        public SplashScreenManager(System.Windows.Forms.Form p0, System.Type p1, bool p2, bool p3) { }
        public SplashScreenManager(System.Windows.Forms.Form p0, object p1, bool p2, bool p3) { }
        public SplashScreenManager() { }
        public int ClosingDelay { get; set; }
        public static object CloseForm() { return default(object); }
        public static object ShowForm(System.Type p0) { return default(object); }
    }
}
