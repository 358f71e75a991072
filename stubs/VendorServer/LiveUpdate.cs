// Stands in for the update check of the maker's update server, which can't be had (part of the
// VendorServer stand-in). GET .../CheckForUpdates answers, as plain text, the newest build it was
// given at start: mono VendorServer.exe [port] [newest build]; with none given it is 0.0.0.0, so
// no build is newer than the running one.
using System.Net;

namespace VendorServer
{
    public static class LiveUpdate
    {
        public static string NewestBuild = "0.0.0.0";

        public static Server.Reply Check(HttpListenerRequest request)
        {
            return new Server.Reply { ContentType = "text/plain", Body = NewestBuild };
        }
    }
}
