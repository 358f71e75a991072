// Stand-in for Chilkat's Zip and ZipEntry classes, which can't be had here. Only the members
// LansaRix's Backup (Form1.MenuClicksAndBackup.vb) and Restore (Form1.RestoreHistoryAndSecurity.vb)
// call; the work is handed on to System.IO.Compression.
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Text;

namespace Chilkat {

    public class Zip {
        private readonly List<KeyValuePair<string, byte[]>> NewEntries = new List<KeyValuePair<string, byte[]>>();
        private ZipArchive Opened;

        /// <summary>The archive WriteZipAndClose writes.</summary>
        public string FileName { get; set; }
        public string LastErrorText { get; private set; } = "";

        /// <summary>This stand-in has nothing to unlock.</summary>
        public bool UnlockComponent(string unlockCode) => true;

        /// <summary>Adds an entry holding the text as UTF-8; it is written by WriteZipAndClose.</summary>
        public bool AppendString(string fileName, string text) {
            NewEntries.Add(new KeyValuePair<string, byte[]>(fileName, Encoding.UTF8.GetBytes(text ?? "")));
            return true;
        }

        /// <summary>Writes the appended entries to FileName, then forgets them.</summary>
        public bool WriteZipAndClose() => Run(() => {
            using (var archive = new ZipArchive(File.Create(FileName), ZipArchiveMode.Create)) {
                foreach (var entry in NewEntries) {
                    using (var stream = archive.CreateEntry(entry.Key).Open()) stream.Write(entry.Value, 0, entry.Value.Length);
                }
            }
            NewEntries.Clear();
        });

        /// <summary>Opens an archive for NumEntries and GetEntryByIndex until CloseZip.</summary>
        public bool OpenZip(string zipPath) => Run(() => {
            CloseZip();
            Opened = new ZipArchive(File.OpenRead(zipPath), ZipArchiveMode.Read);
        });

        public int NumEntries => Opened == null ? 0 : Opened.Entries.Count;

        /// <summary>Null when no archive is open or the index is out of range.</summary>
        public ZipEntry GetEntryByIndex(int index) =>
            Opened != null && index >= 0 && index < Opened.Entries.Count ? new ZipEntry(Opened.Entries[index]) : null;

        public void CloseZip() {
            Opened?.Dispose();
            Opened = null;
        }

        public void Dispose() {
            CloseZip();
            NewEntries.Clear();
        }

        private bool Run(Action work) {
            LastErrorText = "";
            try {
                work();
                return true;
            } catch (Exception ex) {
                LastErrorText = ex.GetType().Name + ": " + ex.Message;
                return false;
            }
        }
    }

    /// <summary>One entry of the archive a Zip has open.</summary>
    public class ZipEntry {
        private readonly ZipArchiveEntry Entry;

        internal ZipEntry(ZipArchiveEntry entry) { Entry = entry; }

        public bool IsDirectory => Entry.FullName.EndsWith("/") || Entry.FullName.EndsWith("\\");

        /// <summary>The entry's uncompressed bytes, or null when they can't be read.</summary>
        public byte[] Inflate() {
            try {
                using (var stream = Entry.Open())
                using (var bytes = new MemoryStream()) {
                    stream.CopyTo(bytes);
                    return bytes.ToArray();
                }
            } catch (Exception) {
                return null;
            }
        }
    }
}
