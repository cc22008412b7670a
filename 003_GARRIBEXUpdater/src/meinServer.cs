/*
 * Holds one server's settings: URL, user name and password, folder, and last download value.
 */
namespace GARRIBEX_Updater
{
    public struct meinServer
    {
        public string Server_URL;
        public string Server_UserName;
        public string Server_UserPass;
        public string Server_Folder;
        public string Server_lastDownload;
    }
}
