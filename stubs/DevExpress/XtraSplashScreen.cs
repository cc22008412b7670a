// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraSplashScreen.
// The splash / wait form is shown as an ordinary form on the calling thread (not top-most, so a message box
// raised meanwhile stays in front of it).
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraSplashScreen
{
    // A start picture shown while the main form is being created.
    public class SplashScreen : XtraEditors.XtraForm
    {
        public SplashScreen() { FormBorderStyle = FormBorderStyle.None; StartPosition = FormStartPosition.CenterScreen; ShowInTaskbar = false; }
    }

    public class SplashScreenManager : Component
    {
        static Form shown;

        public SplashScreenManager() { }

        // The designer's manager of a form. With a SplashScreen type it shows that splash at once and closes it
        // when the form has been shown (or is disposed), as the designer's start splash does.
        public SplashScreenManager(Form parentForm, Type splashFormType, bool useFadeIn, bool useFadeOut)
        {
            if (parentForm == null || splashFormType == null || !typeof(SplashScreen).IsAssignableFrom(splashFormType)) return;
            ShowForm(splashFormType);
            var splash = shown;
            if (splash == null) return;
            EventHandler close = null;
            close = (s, e) =>
            {
                parentForm.Shown -= close; parentForm.Disposed -= close;
                if (shown == splash) CloseForm();
            };
            parentForm.Shown += close;
            parentForm.Disposed += close;
        }

        public int ClosingDelay { get; set; }

        // Shows a form of the given type (a WaitForm or SplashScreen) without blocking; one at a time.
        public static void ShowForm(Type formType)
        {
            CloseForm();
            try
            {
                var form = (Form)Activator.CreateInstance(formType);
                form.ShowInTaskbar = false;
                form.Show();
                form.Update();
                shown = form;
            }
            catch (Exception e) when (!(e is OutOfMemoryException))
            {
                // No display or a broken form: the program goes on without the splash.
                System.Diagnostics.Trace.WriteLine("SplashScreenManager.ShowForm: " + e.Message);
            }
        }

        public static void CloseForm()
        {
            var form = shown;
            shown = null;
            if (form == null || form.IsDisposed) return;
            form.Close();
            form.Dispose();
        }
    }
}
