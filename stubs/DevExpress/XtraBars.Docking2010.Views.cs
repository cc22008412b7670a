// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.Views.
using System.ComponentModel;

namespace DevExpress.XtraBars.Docking2010.Views
{
    public class BaseView : Component, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }
}
