// Stand-in for Chilkat's SFtp, SFtpDir, SFtpFile and SshKey classes (SFTP client), which can't be
// had here. Only the members LansaRix's SFTPImporter and Class1 call; the work is handed on to SSH.NET.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net.Sockets;
using System.Text;
using Renci.SshNet;
using Renci.SshNet.Sftp;

namespace Chilkat {

    public class SFtp {
        private string Host;
        private int Port;
        private SftpClient Client;
        private readonly Dictionary<string, string> OpenDirs = new Dictionary<string, string>();
        private int LastHandle;

        public int ConnectTimeoutMs { get; set; } = 30000;
        public int IdleTimeoutMs { get; set; } = 30000;
        public string LastErrorText { get; private set; } = "";

        /// <summary>
        /// Checks that the server answers on host:port. SSH.NET opens the SSH session and logs in in
        /// one step, so that happens in AuthenticatePw / AuthenticatePk.
        /// </summary>
        public bool Connect(string host, int port) {
            Disconnect();
            return Run(() => {
                using (var probe = new TcpClient()) {
                    if (!probe.ConnectAsync(host, port).Wait(ConnectTimeoutMs))
                        throw new TimeoutException("No answer from " + host + ":" + port + " within " + ConnectTimeoutMs + " ms.");
                }
                Host = host;
                Port = port;
            }, false);
        }

        public bool AuthenticatePw(string login, string password) =>
            Login(new PasswordAuthenticationMethod(login, password ?? ""));

        public bool AuthenticatePk(string username, SshKey privateKey) =>
            privateKey.Key == null ? Fail("The SSH key holds no private key.")
                : Login(new PrivateKeyAuthenticationMethod(username, privateKey.Key));

        private bool Login(AuthenticationMethod method) {
            if (Host == null) return Fail("Not connected to an SSH server.");
            var info = new ConnectionInfo(Host, Port, method.Username, method);
            if (ConnectTimeoutMs > 0) info.Timeout = TimeSpan.FromMilliseconds(ConnectTimeoutMs);
            var client = new SftpClient(info);
            if (IdleTimeoutMs > 0) client.OperationTimeout = TimeSpan.FromMilliseconds(IdleTimeoutMs);
            if (Run(() => client.Connect(), false)) {
                Client = client;
                return true;
            }
            client.Dispose();
            return false;
        }

        /// <summary>SSH.NET starts the SFTP subsystem when it logs in; this checks that it did.</summary>
        public bool InitializeSftp() => Run(() => { });

        public bool CreateDir(string path) => Run(() => Client.CreateDirectory(path));

        /// <summary>Returns a handle for ReadDir, or null when the path is not a readable folder.</summary>
        public string OpenDir(string path) {
            string handle = null;
            Run(() => {
                if (!Client.GetAttributes(path).IsDirectory) throw new IOException(path + " is not a directory.");
                handle = "dir" + (++LastHandle);
                OpenDirs[handle] = path;
            });
            return handle;
        }

        /// <summary>The folder's files and subfolders ("." and ".." left out), or null on failure.</summary>
        public SFtpDir ReadDir(string handle) {
            SFtpDir listing = null;
            var openDirError = LastErrorText;
            Run(() => {
                if (handle == null) throw new ArgumentException("No directory handle: " + openDirError);
                if (!OpenDirs.TryGetValue(handle, out var path)) throw new ArgumentException("Unknown directory handle: " + handle);
                listing = new SFtpDir(Client.ListDirectory(path).Where(f => f.Name != "." && f.Name != "..").Select(f => new SFtpFile(f)).ToList());
            });
            return listing;
        }

        public bool CloseHandle(string handle) =>
            handle != null && OpenDirs.Remove(handle) ? Run(() => { }) : Fail("Unknown handle: " + handle);

        public bool DownloadFileByName(string remotePath, string localPath) => Run(() => {
            try {
                using (var local = File.Create(localPath)) Client.DownloadFile(remotePath, local);
            } catch (Exception) {
                File.Delete(localPath);
                throw;
            }
        });

        public bool RemoveFile(string path) => Run(() => Client.DeleteFile(path));

        public bool RenameFileOrDir(string oldPath, string newPath) => Run(() => Client.RenameFile(oldPath, newPath));

        public void Disconnect() {
            OpenDirs.Clear();
            Host = null;
            if (Client == null) return;
            try { Client.Disconnect(); } catch (Exception) { }
            Client.Dispose();
            Client = null;
        }

        private bool Fail(string message) {
            LastErrorText = message;
            return false;
        }

        private bool Run(Action work, bool needsSession = true) {
            LastErrorText = "";
            if (needsSession && (Client == null || !Client.IsConnected)) return Fail("No SFTP session: connect and authenticate first.");
            try {
                work();
                return true;
            } catch (Exception ex) {
                var inner = ex is AggregateException ? ex.InnerException : ex;
                return Fail(inner.GetType().Name + ": " + inner.Message);
            }
        }
    }

    /// <summary>One directory listing read by SFtp.ReadDir.</summary>
    public class SFtpDir {
        private readonly List<SFtpFile> Files;

        internal SFtpDir(List<SFtpFile> files) { Files = files; }

        public int NumFilesAndDirs => Files.Count;

        /// <summary>Null when the index is out of range.</summary>
        public SFtpFile GetFileObject(int index) => index >= 0 && index < Files.Count ? Files[index] : null;
    }

    /// <summary>One entry of an SFtpDir.</summary>
    public class SFtpFile {
        internal SFtpFile(ISftpFile file) {
            Filename = file.Name;
            FileType = file.IsDirectory ? "directory" : file.IsRegularFile ? "regular" : file.IsSymbolicLink ? "symLink" : "other";
            Size32 = file.Length > int.MaxValue ? -1 : (int)file.Length;
        }

        public string Filename { get; }
        public string FileType { get; }
        /// <summary>The size in bytes, or -1 when it does not fit in 32 bits.</summary>
        public int Size32 { get; }
    }

    /// <summary>An SSH private key, loaded from the text of an OpenSSH key file.</summary>
    public class SshKey {
        internal IPrivateKeySource Key { get; private set; }

        public bool LastMethodSuccess { get; private set; }
        public string LastErrorText { get; private set; } = "";

        /// <summary>Returns the file's text, or null when it can't be read.</summary>
        public string LoadText(string path) {
            string text = null;
            Run(() => text = File.ReadAllText(path));
            return text;
        }

        /// <summary>Reads an unencrypted OpenSSH or PEM private key.</summary>
        public bool FromOpenSshPrivateKey(string keyText) =>
            Run(() => Key = new PrivateKeyFile(new MemoryStream(Encoding.UTF8.GetBytes(keyText ?? ""))));

        private bool Run(Action work) {
            LastErrorText = "";
            try {
                work();
                LastMethodSuccess = true;
            } catch (Exception ex) {
                LastErrorText = ex.GetType().Name + ": " + ex.Message;
                LastMethodSuccess = false;
            }
            return LastMethodSuccess;
        }
    }
}
