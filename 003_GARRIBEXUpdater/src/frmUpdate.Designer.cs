namespace GARRIBEX_Updater
{
    partial class frmUpdate
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.lblServer = new System.Windows.Forms.Label();
            this.lblLetztesUpdate = new System.Windows.Forms.Label();
            this.lblStatus = new System.Windows.Forms.Label();
            this.progressBarUpdate = new System.Windows.Forms.ProgressBar();
            this.listBoxDateien = new System.Windows.Forms.ListBox();
            this.btnSchliessen = new System.Windows.Forms.Button();
            this.backgroundWorkerUpdate = new System.ComponentModel.BackgroundWorker();
            this.SuspendLayout();
            //
            // lblServer
            //
            this.lblServer.AutoEllipsis = true;
            this.lblServer.Location = new System.Drawing.Point(12, 12);
            this.lblServer.Name = "lblServer";
            this.lblServer.Size = new System.Drawing.Size(560, 18);
            this.lblServer.TabIndex = 0;
            //
            // lblLetztesUpdate
            //
            this.lblLetztesUpdate.Location = new System.Drawing.Point(12, 32);
            this.lblLetztesUpdate.Name = "lblLetztesUpdate";
            this.lblLetztesUpdate.Size = new System.Drawing.Size(560, 18);
            this.lblLetztesUpdate.TabIndex = 1;
            //
            // lblStatus
            //
            this.lblStatus.AutoEllipsis = true;
            this.lblStatus.Location = new System.Drawing.Point(12, 58);
            this.lblStatus.Name = "lblStatus";
            this.lblStatus.Size = new System.Drawing.Size(560, 34);
            this.lblStatus.TabIndex = 2;
            //
            // progressBarUpdate
            //
            this.progressBarUpdate.Location = new System.Drawing.Point(12, 96);
            this.progressBarUpdate.Name = "progressBarUpdate";
            this.progressBarUpdate.Size = new System.Drawing.Size(560, 20);
            this.progressBarUpdate.TabIndex = 3;
            //
            // listBoxDateien
            //
            this.listBoxDateien.HorizontalScrollbar = true;
            this.listBoxDateien.Location = new System.Drawing.Point(12, 124);
            this.listBoxDateien.Name = "listBoxDateien";
            this.listBoxDateien.Size = new System.Drawing.Size(560, 170);
            this.listBoxDateien.TabIndex = 4;
            //
            // btnSchliessen
            //
            this.btnSchliessen.Location = new System.Drawing.Point(472, 304);
            this.btnSchliessen.Name = "btnSchliessen";
            this.btnSchliessen.Size = new System.Drawing.Size(100, 26);
            this.btnSchliessen.TabIndex = 5;
            this.btnSchliessen.Text = "Schließen";
            this.btnSchliessen.Click += new System.EventHandler(this.btnSchliessen_Click);
            //
            // backgroundWorkerUpdate
            //
            this.backgroundWorkerUpdate.WorkerReportsProgress = true;
            this.backgroundWorkerUpdate.DoWork += new System.ComponentModel.DoWorkEventHandler(this.backgroundWorkerUpdate_DoWork);
            this.backgroundWorkerUpdate.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(this.backgroundWorkerUpdate_ProgressChanged);
            this.backgroundWorkerUpdate.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.backgroundWorkerUpdate_RunWorkerCompleted);
            //
            // frmUpdate
            //
            this.AcceptButton = this.btnSchliessen;
            this.ClientSize = new System.Drawing.Size(584, 342);
            this.Controls.Add(this.lblServer);
            this.Controls.Add(this.lblLetztesUpdate);
            this.Controls.Add(this.lblStatus);
            this.Controls.Add(this.progressBarUpdate);
            this.Controls.Add(this.listBoxDateien);
            this.Controls.Add(this.btnSchliessen);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "frmUpdate";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "GARRIBEX Online Update";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmUpdate_FormClosing);
            this.Shown += new System.EventHandler(this.frmUpdate_Shown);
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.Label lblServer;
        private System.Windows.Forms.Label lblLetztesUpdate;
        private System.Windows.Forms.Label lblStatus;
        private System.Windows.Forms.ProgressBar progressBarUpdate;
        private System.Windows.Forms.ListBox listBoxDateien;
        private System.Windows.Forms.Button btnSchliessen;
        private System.ComponentModel.BackgroundWorker backgroundWorkerUpdate;
    }
}
