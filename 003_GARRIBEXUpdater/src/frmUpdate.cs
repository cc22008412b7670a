/*
 * Shows the server and last update from the Aktualisierung, then runs its Ausfuehren on a
 * BackgroundWorker once the window is shown. Each Fortschritt event is passed through
 * ReportProgress, so the progress bar, status label and list change only on the window's thread.
 * When the worker ends, the result or Fehlermeldung is shown and closing is allowed again.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace GARRIBEX_Updater
{
    /// <summary>
    /// The updater's window: runs the Aktualisierung in the background as soon as it is shown and lists
    /// each step, the progress and the result.
    /// </summary>
    public partial class frmUpdate : DevExpress.XtraEditors.XtraForm
    {
        readonly Aktualisierung aktualisierung;
        readonly string[] argumente;

        public frmUpdate(Aktualisierung aktualisierung, string[] argumente)
        {
            InitializeComponent();
            this.aktualisierung = aktualisierung;
            this.argumente = argumente;

            // URL and folder are joined as they stand, without the slash Laden puts between them.
            lblServer.Text = "Server: " + aktualisierung.Server.Server_URL + aktualisierung.Server.Server_Folder;
            lblLetztesUpdate.Text = "Letztes Update: " +
                (string.IsNullOrEmpty(aktualisierung.Server.Server_lastDownload) ? "noch keines" : aktualisierung.Server.Server_lastDownload);
            aktualisierung.Fortschritt += Aktualisierung_Fortschritt;
        }

        protected override DevExpress.Skins.XtraForm.FormPainter CreateFormBorderPainter()
        {
            return new MyFormPainter(this, LookAndFeel);
        }

        private void frmUpdate_Shown(object sender, EventArgs e)
        {
            lblStatus.Text = "Das Update wird geladen …";
            // The button stays disabled until RunWorkerCompleted, so the window can't be closed
            // from it during the run.
            btnSchliessen.Enabled = false;
            backgroundWorkerUpdate.RunWorkerAsync();
        }

        private void backgroundWorkerUpdate_DoWork(object sender, DoWorkEventArgs e)
        {
            // A bool goes back through e.Result; an exception thrown by Ausfuehren arrives in
            // e.Error instead.
            e.Result = aktualisierung.Ausfuehren(argumente, DateTime.Now);
        }

        // Raised on the worker's thread; ReportProgress hands it to the window's thread.
        private void Aktualisierung_Fortschritt(int schritt, int schritte, string meldung)
        {
            // Ausfuehren counts 1 + 2 steps per file: with 2 files, schritte is 5 and step 2 gives
            // 2 * 100 / 5 = 40.
            backgroundWorkerUpdate.ReportProgress(schritte > 0 ? Math.Min(100, schritt * 100 / schritte) : 0, meldung);
        }

        private void backgroundWorkerUpdate_ProgressChanged(object sender, ProgressChangedEventArgs e)
        {
            // Math.Min keeps the value within the bar's range of 0 to 100.
            progressBarUpdate.Value = e.ProgressPercentage;
            lblStatus.Text = (string)e.UserState;
            listBoxDateien.Items.Add(e.UserState);
        }

        private void backgroundWorkerUpdate_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            string ergebnis;
            // Error is checked first because reading e.Result throws when the work ended with an
            // exception.
            if (e.Error != null)
                ergebnis = "Das Update ist fehlgeschlagen: " + e.Error.Message;
            else if ((bool)e.Result)
            {
                progressBarUpdate.Value = 100;
                ergebnis = "Das Update ist installiert.";
                // Ausfuehren sets Server_lastDownload only after saving it, so the label shows the
                // new time only on success.
                lblLetztesUpdate.Text = "Letztes Update: " + aktualisierung.Server.Server_lastDownload;
            }
            else
                ergebnis = aktualisierung.Fehlermeldung;

            lblStatus.Text = ergebnis;
            listBoxDateien.Items.Add(ergebnis);
            btnSchliessen.Enabled = true;
        }

        private void btnSchliessen_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void frmUpdate_FormClosing(object sender, FormClosingEventArgs e)
        {
            // Files are being copied: closing now would stop the update half way.
            if (backgroundWorkerUpdate.IsBusy) e.Cancel = true;
        }
    }
}
