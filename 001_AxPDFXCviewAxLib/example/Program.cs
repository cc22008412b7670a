using System;
using System.Windows.Forms;
using AxPDFXCviewAxLib;

namespace AxPDFXCviewAxLibExample
{
    /// <summary>
    /// Puts the viewer control on a form and opens the PDF file named on the command line. Where the
    /// ActiveX control can't be hosted (it isn't installed, or the runtime has no ActiveX support),
    /// the error is shown in a message box.
    /// </summary>
    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            try
            {
                Form form = new Form();
                form.Text = "PDF";
                AxCoPDFXCview view = new AxCoPDFXCview();
                view.Dock = DockStyle.Fill;
                form.Controls.Add(view);
                // The control exists once the form's handle does, so the document opens in Load.
                form.Load += (sender, e) => { if (args.Length > 0) view.OpenDocument(args[0]); };
                // Errors raised while the form runs (the control failing to open, OpenDocument
                // failing) reach this handler instead of the catch below.
                Application.ThreadException += (sender, e) => ShowError(e.Exception);
                Application.Run(form);
            }
            catch (Exception ex)
            {
                ShowError(ex);
            }
        }

        static void ShowError(Exception ex)
        {
            MessageBox.Show(ex.GetType().FullName + ": " + ex.Message, "PDF", MessageBoxButtons.OK, MessageBoxIcon.Error);
        }
    }
}
