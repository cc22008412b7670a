using System;
using System.Collections.Generic;
using System.Configuration;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Net;
using System.Text;

namespace GARRIBEX_Updater
{
    /// <summary>
    /// One update: checks the start arguments, loads the list of the update (update.txt) from the
    /// server in the updater's settings, downloads every file into a temp folder and, only when all of
    /// them arrived, copies them into their target folders under the program folder and records
    /// Server_lastDownload in the settings. frmUpdate drives it; it opens no window itself.
    /// </summary>
    public class Aktualisierung
    {
        /// <summary>
        /// The list of the update, in Server_URL + Server_Folder. UTF-8, one header line, then one file a line:
        /// Name;Dateiversion;Updateart;Verzeichnis;ZielVerzeichnis;groesse;datum;Zip
        /// </summary>
        public const string ListenName = "update.txt";

        public const string FalscherAufruf =
            "Das Update kann nur aus GARRIBEX BOARD gestartet werden (Hilfe › Support › Online Update).";

        public meinServer Server;

        /// <summary>The files of the list, in its order; DownloadErfolgreich is set once a file has arrived.</summary>
        public List<meineDatei> Dateien = new List<meineDatei>();

        /// <summary>Why the last Ausfuehren returned False.</summary>
        public string Fehlermeldung;

        /// <summary>Raised after each step: steps done, all steps, what was done.</summary>
        public event Action<int, int, string> Fortschritt;

        readonly string programmVerzeichnis;
        readonly string konfigurationsdatei;

        /// <summary>
        /// programmVerzeichnis: the folder the target folders of the list are relative to.
        /// konfigurationsdatei: the updater's app.config (GARRIBEX_Updater.exe.config), whose appSettings hold
        /// the server and receive Server_lastDownload.
        /// </summary>
        public Aktualisierung(string programmVerzeichnis, string konfigurationsdatei)
        {
            this.programmVerzeichnis = Path.GetFullPath(programmVerzeichnis);
            this.konfigurationsdatei = konfigurationsdatei;

            KeyValueConfigurationCollection werte = Einstellungen().AppSettings.Settings;
            Server.Server_URL = werte["Server_URL"]?.Value ?? "";
            Server.Server_Folder = werte["Server_Folder"]?.Value ?? "";
            Server.Server_UserName = werte["Server_UserName"]?.Value ?? "";
            Server.Server_UserPass = werte["Server_UserPass"]?.Value ?? "";
            Server.Server_lastDownload = werte["Server_lastDownload"]?.Value ?? "";
        }

        /// <summary>
        /// True when the arguments are those frmStart passes: the registration number, the digit sum of
        /// the digits of (registration number, hours value, current hour) and the hours value.
        /// </summary>
        public static bool ArgumenteGueltig(string[] argumente, DateTime jetzt)
        {
            if (argumente == null || argumente.Length < 3) return false;

            // frmStart joins the arguments with spaces, so a registration number holding spaces arrives
            // split over several arguments; the last two are always the digit sum and the hours value.
            string regNumber = string.Join(" ", argumente, 0, argumente.Length - 2);
            string quersumme = argumente[argumente.Length - 2];
            string stunden = argumente[argumente.Length - 1];

            long erwartet;
            if (!long.TryParse(quersumme, NumberStyles.None, CultureInfo.InvariantCulture, out erwartet)) return false;
            if (stunden.Length == 0 || !stunden.All(IstZiffer)) return false;

            return Quersumme(regNumber + stunden + jetzt.Hour.ToString(CultureInfo.InvariantCulture)) == erwartet;
        }

        /// <summary>
        /// Runs the update. False, with Fehlermeldung, when the arguments are wrong (nothing is loaded),
        /// when the list or a file can't be loaded (the installed files stay as they are), or when a file
        /// can't be installed.
        /// </summary>
        public bool Ausfuehren(string[] argumente, DateTime jetzt)
        {
            Fehlermeldung = null;
            Dateien.Clear();

            if (!ArgumenteGueltig(argumente, jetzt))
            {
                Fehlermeldung = FalscherAufruf;
                return false;
            }

            string temp = Path.Combine(Path.GetTempPath(), "GARRIBEX_Updater_" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(temp);
            try
            {
                using (WebClient client = new WebClient())
                {
                    if (!string.IsNullOrEmpty(Server.Server_UserName))
                        client.Credentials = new NetworkCredential(Server.Server_UserName, Server.Server_UserPass);

                    string liste = Path.Combine(temp, ListenName);
                    if (!Laden(client, ListenName, liste, ListenName)) return false;
                    if (!ListeLesen(liste, temp)) return false;

                    int schritte = 1 + 2 * Dateien.Count;
                    Melden(1, schritte, ListenName + " geladen: " + Dateien.Count + " Datei(en)");

                    for (int i = 0; i < Dateien.Count; i++)
                    {
                        meineDatei datei = Dateien[i];
                        if (!Laden(client, datei.Verzeichnis + "/" + datei.Name, datei.TempName, datei.Name)) return false;

                        if (IstZip(datei.Zip))
                        {
                            try
                            {
                                ZipFile.ExtractToDirectory(datei.TempName, datei.TempName + ".entpackt");
                            }
                            catch (Exception ex) when (ex is InvalidDataException || ex is IOException)
                            {
                                Fehlermeldung = "Die Datei " + datei.Name + " konnte nicht entpackt werden: " + ex.Message + " Es wurde nichts installiert.";
                                return false;
                            }
                        }

                        datei.DownloadErfolgreich = true;
                        Dateien[i] = datei;
                        Melden(2 + i, schritte, datei.Name + " " + datei.Dateiversion + " geladen");
                    }

                    if (!Installieren(schritte)) return false;
                }

                string zeit = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
                try
                {
                    Configuration einstellungen = Einstellungen();
                    KeyValueConfigurationCollection werte = einstellungen.AppSettings.Settings;
                    if (werte["Server_lastDownload"] == null) werte.Add("Server_lastDownload", zeit);
                    else werte["Server_lastDownload"].Value = zeit;
                    einstellungen.Save(ConfigurationSaveMode.Modified);
                }
                catch (ConfigurationErrorsException ex)
                {
                    Fehlermeldung = "Das Update ist installiert, aber Server_lastDownload konnte nicht in " + konfigurationsdatei + " gespeichert werden: " + ex.Message;
                    return false;
                }
                Server.Server_lastDownload = zeit;
                return true;
            }
            finally
            {
                try { Directory.Delete(temp, true); }
                catch (IOException) { }
                catch (UnauthorizedAccessException) { }
            }
        }

        Configuration Einstellungen()
        {
            return ConfigurationManager.OpenMappedExeConfiguration(
                new ExeConfigurationFileMap { ExeConfigFilename = konfigurationsdatei }, ConfigurationUserLevel.None);
        }

        /// <summary>Loads pfad (below Server_URL + Server_Folder) to ziel; on failure names the file in Fehlermeldung.</summary>
        bool Laden(WebClient client, string pfad, string ziel, string name)
        {
            string url = Server.Server_URL.TrimEnd('/');
            foreach (string teil in (Server.Server_Folder + "/" + pfad).Replace('\\', '/').Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries))
                url += "/" + Uri.EscapeDataString(teil);

            try
            {
                client.DownloadFile(new Uri(url), ziel);
                return true;
            }
            catch (WebException ex)
            {
                Fehlermeldung = "Die Datei " + name + " konnte nicht vom Server geladen werden (" + url + "): " + ex.Message +
                    " Es wurde nichts installiert.";
                return false;
            }
        }

        /// <summary>Fills Dateien from the list; False, with Fehlermeldung, at the first invalid line.</summary>
        bool ListeLesen(string liste, string temp)
        {
            string[] zeilen = File.ReadAllLines(liste, Encoding.UTF8);
            if (zeilen.Length == 0 || !zeilen[0].StartsWith("Name;", StringComparison.OrdinalIgnoreCase))
            {
                Fehlermeldung = "Die Liste " + ListenName + " auf dem Server beginnt nicht mit ihrer Kopfzeile (Name;Dateiversion;…).";
                return false;
            }

            for (int i = 1; i < zeilen.Length; i++)
            {
                if (zeilen[i].Trim().Length == 0) continue;

                string[] f = zeilen[i].Split(';').Select(s => s.Trim()).ToArray();
                DateTime datum = DateTime.MinValue;
                if (f.Length != 8 || !DateTime.TryParse(f[6], CultureInfo.InvariantCulture, DateTimeStyles.None, out datum))
                {
                    Fehlermeldung = "Zeile " + (i + 1) + " der Liste " + ListenName + " ist ungültig: " + zeilen[i];
                    return false;
                }

                meineDatei datei = new meineDatei();
                datei.Name = f[0];
                datei.Dateiversion = f[1];
                datei.Updateart = f[2];
                datei.Verzeichnis = f[3];
                datei.ZielVerzeichnis = Path.Combine(programmVerzeichnis, f[4].Replace('\\', Path.DirectorySeparatorChar));
                datei.groesse = f[5];
                datei.datum = datum;
                datei.Zip = f[7];
                datei.TempName = Path.Combine(temp, Dateien.Count + "_" + datei.Name);
                datei.Server_URL = Server.Server_URL;
                datei.Server_UserName = Server.Server_UserName;
                datei.Server_UserPass = Server.Server_UserPass;
                datei.Server_Folder = Server.Server_Folder;
                datei.Server_lastDownload = Server.Server_lastDownload;
                Dateien.Add(datei);
            }
            return true;
        }

        /// <summary>Copies every downloaded file (the contents of a zipped one) into its target folder.</summary>
        bool Installieren(int schritte)
        {
            for (int i = 0; i < Dateien.Count; i++)
            {
                meineDatei datei = Dateien[i];
                try
                {
                    if (IstZip(datei.Zip))
                    {
                        string ordner = datei.TempName + ".entpackt";
                        foreach (string quelle in Directory.GetFiles(ordner, "*", SearchOption.AllDirectories))
                            Kopieren(quelle, Path.Combine(datei.ZielVerzeichnis, quelle.Substring(ordner.Length + 1)));
                    }
                    else
                    {
                        Kopieren(datei.TempName, Path.Combine(datei.ZielVerzeichnis, datei.Name));
                    }
                }
                catch (Exception ex) when (ex is IOException || ex is UnauthorizedAccessException)
                {
                    Fehlermeldung = "Die Datei " + datei.Name + " konnte nicht installiert werden: " + ex.Message + " Ist GARRIBEX BOARD noch geöffnet?";
                    return false;
                }
                Melden(2 + Dateien.Count + i, schritte, datei.Name + " installiert in " + datei.ZielVerzeichnis);
            }
            return true;
        }

        static void Kopieren(string quelle, string ziel)
        {
            Directory.CreateDirectory(Path.GetDirectoryName(ziel));
            File.Copy(quelle, ziel, true);
        }

        static bool IstZip(string zip)
        {
            return new[] { "ja", "1", "true", "yes" }.Contains((zip ?? "").Trim().ToLowerInvariant());
        }

        static bool IstZiffer(char c) { return c >= '0' && c <= '9'; }

        static long Quersumme(string text) { return text.Where(IstZiffer).Sum(c => (long)(c - '0')); }

        void Melden(int schritt, int schritte, string meldung)
        {
            Fortschritt?.Invoke(schritt, schritte, meldung);
        }
    }
}
