// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Commands.
// Command bar controllers bind bar items to a control's commands; here they only keep the list (designer only).
using System.Collections.ObjectModel;
using System.ComponentModel;

namespace DevExpress.XtraBars.Commands
{
    public class CommandBarController : Component
    {
        CommandBarItemCollection barItems;
        public CommandBarItemCollection BarItems => barItems ?? (barItems = new CommandBarItemCollection());
    }

    public class CommandBarItemCollection : Collection<BarItem> { }

    public class ControlCommandBarControllerBase<TControl, TCommandId> : CommandBarController where TControl : class
    {
        public TControl Control { get; set; }
    }
}
