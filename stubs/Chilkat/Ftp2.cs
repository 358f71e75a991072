// Stand-in for Chilkat's Ftp2 class (FTP and FTPS client), which can't be had here.
// Only the members LansaRix's FTPImporter calls; the work is handed on to FluentFTP.
using System;
using System.IO;
using System.Xml.Linq;
using FluentFTP;

namespace Chilkat {

    public class Ftp2 {
        private FtpClient Client;

        public string Hostname { get; set; }
        public string Username { get; set; }
        public string Password { get; set; }
        public int Port { get; set; } = 21;
        public bool Passive { get; set; } = true;
        /// <summary>Explicit FTPS: AUTH TLS after connecting.</summary>
        public bool AuthTls { get; set; }
        public string LastErrorText { get; private set; } = "";

        /// <summary>Connects and logs in; a second call starts a new session.</summary>
        public bool Connect() {
            Disconnect();
            Client = new FtpClient(Hostname, Username, Password, Port);
            Client.Config.DataConnectionType = Passive ? FtpDataConnectionType.AutoPassive : FtpDataConnectionType.AutoActive;
            Client.Config.EncryptionMode = AuthTls ? FtpEncryptionMode.Explicit : FtpEncryptionMode.None;
            if (Run(() => Client.Connect())) return true;
            Client.Dispose();
            Client = null;
            return false;
        }

        public void Disconnect() {
            if (Client == null) return;
            try { Client.Disconnect(); } catch (Exception) { }
            Client.Dispose();
            Client = null;
        }

        public bool CreateRemoteDir(string dir) => Run(() => {
            if (!Client.CreateDirectory(dir, false)) throw new IOException(dir + " already exists.");
        });

        public bool ChangeRemoteDir(string dir) => Run(() => Client.SetWorkingDirectory(dir));

        /// <summary>
        /// The current remote folder as XML: a dirTree root with one file element per file (its
        /// text is the file name) and one dir element (name attribute) per subfolder, holding
        /// that folder's tree. Null on failure.
        /// </summary>
        public string DirTreeXml() {
            XElement tree = null;
            return Run(() => tree = Tree(new XElement("dirTree"), Client.GetWorkingDirectory())) ? tree.ToString() : null;
        }

        private XElement Tree(XElement parent, string dir) {
            foreach (var item in Client.GetListing(dir)) {
                if (item.Type == FtpObjectType.File) parent.Add(new XElement("file", item.Name));
                else if (item.Type == FtpObjectType.Directory) parent.Add(Tree(new XElement("dir", new XAttribute("name", item.Name)), item.FullName));
            }
            return parent;
        }

        public bool GetFile(string remotePath, string localPath) => Run(() => {
            if (Client.DownloadFile(localPath, remotePath, FtpLocalExists.Overwrite) != FtpStatus.Success)
                throw new InvalidOperationException("Download of " + remotePath + " failed.");
        });

        public bool DeleteRemoteFile(string remotePath) => Run(() => Client.DeleteFile(remotePath));

        public bool RenameRemoteFile(string existingPath, string newPath) => Run(() => Client.Rename(existingPath, newPath));

        private bool Run(Action work) {
            LastErrorText = "";
            if (Client == null) {
                LastErrorText = "Not connected to an FTP server.";
                return false;
            }
            try {
                work();
                return true;
            } catch (Exception ex) {
                LastErrorText = ex.Message + (ex.GetBaseException() == ex ? "" : Environment.NewLine + ex.GetBaseException().Message);
                return false;
            }
        }
    }
}
