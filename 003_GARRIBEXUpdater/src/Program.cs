/*
 * Checks the start arguments, builds an Aktualisierung over the updater's own folder and config
 * file, and hands it, with the same arguments, to frmUpdate. A wrong start or unreadable settings
 * ends in a message box before anything is loaded.
 */
using System;
using System.Configuration;
using System.Windows.Forms;

namespace GARRIBEX_Updater
{
    static class Program
    {
        /// <summary>
        /// Started by frmStart as GARRIBEX_Updater.exe &lt;regNumber&gt; &lt;digit sum&gt; &lt;hours&gt;. A start with
        /// other arguments shows a message and ends without loading anything.
        /// </summary>
        [STAThread]
        static void Main(string[] args)
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);

            // Ausfuehren checks the arguments again with its own time, so a start just as the hour
            // turns can pass here and fail there.
            if (!Aktualisierung.ArgumenteGueltig(args, DateTime.Now))
            {
                MessageBox.Show(Aktualisierung.FalscherAufruf, "GARRIBEX Online Update", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                return;
            }

            Aktualisierung aktualisierung;
            try
            {
                // The constructor reads the appSettings at once, which is where an unreadable
                // config file surfaces.
                aktualisierung = new Aktualisierung(Application.StartupPath, AppDomain.CurrentDomain.SetupInformation.ConfigurationFile);
            }
            catch (ConfigurationErrorsException ex)
            {
                MessageBox.Show("Die Einstellungen des Updaters sind nicht lesbar: " + ex.Message, "GARRIBEX Online Update",
                    MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            Application.Run(new frmUpdate(aktualisierung, args));
        }
    }
}
