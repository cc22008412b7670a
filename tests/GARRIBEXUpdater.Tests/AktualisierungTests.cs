/*
 * Tests for Aktualisierung that build a fake installation and update server under a fresh temp
 * folder, then run Ausfuehren and check the installed files, the error message and the stored
 * last-download value. The constructor lays out both folders, starts TestServer on the server
 * folder and writes a config pointing at it. Each test first writes update.txt with Liste, so the
 * server has a list to hand out. Dispose stops the server and deletes the folder.
 */
using System;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using GARRIBEX_Updater;
using Xunit;

namespace GARRIBEXUpdater.Tests
{
    /// <summary>
    /// Each test runs an update into its own program folder from its own HTTP server on 127.0.0.1, which
    /// serves a temp folder and asks for the user name and password of the updater's settings.
    /// </summary>
    public class AktualisierungTests : IDisposable
    {
        // What frmStart passes for registration number QS230101-abc1234 and hours value 0 at 9 o'clock:
        // the digits 2,3,0,1,0,1,1,2,3,4, then 0, then 9 add up to 26.
        static readonly DateTime Jetzt = new DateTime(2024, 5, 6, 9, 30, 0);
        /// <summary>
        /// Registration number, the checksum 26 from the comment above, and hours 0; the second
        /// test changes the checksum or drops the last one to be rejected.
        /// </summary>
        static readonly string[] Argumente = { "QS230101-abc1234", "26", "0" };
        /// <summary>
        /// Header line of update.txt; Liste always writes it before the rows.
        /// </summary>
        const string Kopf = "Name;Dateiversion;Updateart;Verzeichnis;ZielVerzeichnis;groesse;datum;Zip";
        /// <summary>
        /// brief.txt comes from updates/neu and goes to programm/Vorlagen, unzipped; its size 3 is
        /// the byte count of "neu" as File.WriteAllText writes it, UTF-8 with no byte order mark.
        /// </summary>
        const string Brief = "brief.txt;2.0.14;Vorlage;neu;Vorlagen;3;2024-05-01;nein";

        /// <summary>
        /// A new GUID per instance, and xUnit makes one instance per test, so tests never share
        /// files.
        /// </summary>
        readonly string wurzel = Path.Combine(Path.GetTempPath(), "GARRIBEXUpdaterTests_" + Guid.NewGuid().ToString("N"));
        readonly string updates;
        readonly string programm;
        readonly string konfiguration;
        readonly TestServer server;

        public AktualisierungTests()
        {
            updates = Path.Combine(wurzel, "server", "updates");
            programm = Path.Combine(wurzel, "programm");
            Directory.CreateDirectory(Path.Combine(updates, "neu"));
            Directory.CreateDirectory(Path.Combine(programm, "Vorlagen"));
            File.WriteAllText(Path.Combine(programm, "Vorlagen", "brief.txt"), "alt");
            File.WriteAllText(Path.Combine(updates, "neu", "brief.txt"), "neu");

            // The server root is wurzel/server, so the config's folder "updates" maps to the
            // updates directory; the credentials match the config's user name and password.
            server = new TestServer(Path.Combine(wurzel, "server"), "kunde", "geheim");
            konfiguration = Path.Combine(programm, "GARRIBEX_Updater.exe.config");
            // Server_lastDownload starts empty so tests can tell whether a run stored a value.
            File.WriteAllText(konfiguration,
                "<?xml version=\"1.0\" encoding=\"utf-8\"?>\n<configuration>\n  <appSettings>\n" +
                "    <add key=\"Server_URL\" value=\"" + server.Adresse + "\" />\n" +
                "    <add key=\"Server_Folder\" value=\"updates\" />\n" +
                "    <add key=\"Server_UserName\" value=\"kunde\" />\n" +
                "    <add key=\"Server_UserPass\" value=\"geheim\" />\n" +
                "    <add key=\"Server_lastDownload\" value=\"\" />\n" +
                "  </appSettings>\n</configuration>\n");
        }

        public void Dispose()
        {
            server.Dispose();
            // The server is closed first, then the whole temp tree is removed recursively.
            Directory.Delete(wurzel, true);
        }

        void Liste(params string[] zeilen)
        {
            File.WriteAllLines(Path.Combine(updates, "update.txt"), new[] { Kopf }.Concat(zeilen));
        }

        string Installiert(params string[] pfad)
        {
            // Prepends the program folder to the segments, e.g. ("Vorlagen", "brief.txt") reads
            // programm/Vorlagen/brief.txt.
            return File.ReadAllText(Path.Combine(new[] { programm }.Concat(pfad).ToArray()));
        }

        string LetzterDownload()
        {
            // A new instance, so the value is what a later run loads from the same folder and
            // config.
            return new Aktualisierung(programm, konfiguration).Server.Server_lastDownload;
        }

        [Fact]
        public void Update_ersetztDieDateienUndMerktDenDownload()
        {
            string paket = Path.Combine(updates, "neu", "hilfe.zip");
            using (ZipArchive zip = ZipFile.Open(paket, ZipArchiveMode.Create))
            using (StreamWriter eintrag = new StreamWriter(zip.CreateEntry("Hilfe/hilfe.txt").Open()))
                eintrag.Write("neu");
            // The size column is read only after the using blocks have closed the archive, so it
            // is the finished zip's length; target "." with Zip "ja" should yield
            // programm/Hilfe/hilfe.txt.
            Liste(Brief, "hilfe.zip;2.0.14;Programm;neu;.;" + new FileInfo(paket).Length + ";2024-05-01;ja");

            Aktualisierung aktualisierung = new Aktualisierung(programm, konfiguration);
            // Fehlermeldung becomes the assertion message, so a failing run shows its reason.
            Assert.True(aktualisierung.Ausfuehren(Argumente, Jetzt), aktualisierung.Fehlermeldung);

            Assert.Equal("neu", Installiert("Vorlagen", "brief.txt"));
            Assert.Equal("neu", Installiert("Hilfe", "hilfe.txt"));
            Assert.All(aktualisierung.Dateien, datei => Assert.True(datei.DownloadErfolgreich));
            Assert.NotEqual("", LetzterDownload());
        }

        [Fact]
        public void FalscheArgumente_werdenVorJedemDownloadAbgewiesen()
        {
            Liste(Brief);
            Aktualisierung aktualisierung = new Aktualisierung(programm, konfiguration);

            // 25 is one less than the checksum 26, so this call must fail.
            Assert.False(aktualisierung.Ausfuehren(new[] { "QS230101-abc1234", "25", "0" }, Jetzt));
            Assert.False(aktualisierung.Ausfuehren(new[] { "QS230101-abc1234", "26" }, Jetzt));

            // Zero requests shows the arguments were rejected before even update.txt was fetched.
            Assert.Equal(0, server.Anfragen);
            Assert.Equal("alt", Installiert("Vorlagen", "brief.txt"));
        }

        [Fact]
        public void FehlendeDateiAufDemServer_laesstDieInstallationUnveraendert()
        {
            // fehlt.txt is absent from updates/neu, so the server answers 404 for it.
            Liste(Brief, "fehlt.txt;2.0.14;Programm;neu;.;;2024-05-01;nein");
            Aktualisierung aktualisierung = new Aktualisierung(programm, konfiguration);

            Assert.False(aktualisierung.Ausfuehren(Argumente, Jetzt));

            Assert.Contains("fehlt.txt", aktualisierung.Fehlermeldung);
            // brief.txt is listed first and is available, yet it must stay "alt" and no download
            // date may be stored.
            Assert.Equal("alt", Installiert("Vorlagen", "brief.txt"));
            Assert.Equal("", LetzterDownload());
        }

        /// <summary>
        /// Serves the files of a folder over HTTP on a free port of 127.0.0.1 to a client that logs in with
        /// Basic authentication; 404 for a missing file. Stops on Dispose, and by itself after a minute.
        /// </summary>
        sealed class TestServer : IDisposable
        {
            public readonly string Adresse;
            public int Anfragen;

            readonly HttpListener listener = new HttpListener();
            readonly string ordner;
            readonly string anmeldung;
            readonly Timer ende;

            public TestServer(string ordner, string benutzer, string passwort)
            {
                this.ordner = ordner;
                anmeldung = "Basic " + Convert.ToBase64String(Encoding.UTF8.GetBytes(benutzer + ":" + passwort));

                // Binding to port 0 lets the system choose a free port, which is read and released
                // for HttpListener.
                TcpListener frei = new TcpListener(IPAddress.Loopback, 0);
                frei.Start();
                int port = ((IPEndPoint)frei.LocalEndpoint).Port;
                frei.Stop();

                // HttpListener prefixes must end with a slash.
                Adresse = "http://127.0.0.1:" + port + "/";
                listener.Prefixes.Add(Adresse);
                listener.Start();
                new Thread(Bedienen) { IsBackground = true }.Start();
                // Fires once after 60000 ms; Timeout.Infinite means no repeat.
                ende = new Timer(_ => Dispose(), null, 60000, Timeout.Infinite);
            }

            void Bedienen()
            {
                while (true)
                {
                    HttpListenerContext anfrage;
                    // GetContext throws once the listener is closed, which ends this background
                    // thread.
                    try { anfrage = listener.GetContext(); }
                    catch (Exception) { return; }

                    // Interlocked because the test thread reads the count; requests are counted
                    // before the credential check, so 401 answers count too.
                    Interlocked.Increment(ref Anfragen);
                    using (HttpListenerResponse antwort = anfrage.Response)
                    {
                        // One connection per request, as python's http.server has it: Mono's client now and then
                        // fails on a kept-alive connection that HttpListener has already closed.
                        antwort.KeepAlive = false;
                        // E.g. /updates/update.txt becomes ordner/updates/update.txt after
                        // trimming the slash and undoing percent-encoding.
                        string datei = Path.Combine(ordner, Uri.UnescapeDataString(anfrage.Request.Url.AbsolutePath.TrimStart('/')));
                        // Credentials are checked before the file, so a bad login gets 401 even
                        // for a missing file.
                        if (anfrage.Request.Headers["Authorization"] != anmeldung)
                        {
                            antwort.StatusCode = 401;
                            antwort.AddHeader("WWW-Authenticate", "Basic realm=\"update\"");
                            antwort.ContentLength64 = 0;
                        }
                        else if (!File.Exists(datei))
                        {
                            antwort.StatusCode = 404;
                            antwort.ContentLength64 = 0;
                        }
                        else
                        {
                            byte[] inhalt = File.ReadAllBytes(datei);
                            // The length is set before the body is written.
                            antwort.ContentLength64 = inhalt.Length;
                            antwort.OutputStream.Write(inhalt, 0, inhalt.Length);
                        }
                    }
                }
            }

            public void Dispose()
            {
                // Dispose can run both from the timer and from the test's Dispose; a second Close
                // may throw ObjectDisposedException, which is ignored.
                ende?.Dispose();
                try { listener.Close(); }
                catch (ObjectDisposedException) { }
            }
        }
    }
}
