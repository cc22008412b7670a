/*
 * Holds one file's update record: its names, version, update type, folders, size and date, the
 * same server fields as meinServer, the zip and creation values, and whether its download
 * succeeded.
 */
using System;

namespace GARRIBEX_Updater
{
    

    public struct meineDatei
    {
        public string Name;
        public string TempName;

        public string Dateiversion;
        public string Updateart;
        public String Verzeichnis;
        public string ZielVerzeichnis;
        public string groesse;
        public DateTime datum;

        public string Server_URL;
        public string Server_UserName;
        public string Server_UserPass;
        public string Server_Folder;
        public string Server_lastDownload;

        public String Zip;
        public String ErstelltAm;

        public Boolean DownloadErfolgreich;


    }
}
