// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Behaviors.
using System.ComponentModel;

namespace DevExpress.Utils.Behaviors
{
    // Attaches behaviours (drag and drop and the like) to controls; the forms here attach none (designer only).
    public class BehaviorManager : Component, ISupportInitialize
    {
        public BehaviorManager() { }
        public BehaviorManager(IContainer container) { container?.Add(this); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
