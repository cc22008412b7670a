// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Behaviors,
// only the types and members that the program uses.
namespace DevExpress.Utils.Behaviors
{
    public class BehaviorManager : System.ComponentModel.Component
    {
        public BehaviorManager(System.ComponentModel.IContainer p0) { }
        public BehaviorManager() { }
    }
}
