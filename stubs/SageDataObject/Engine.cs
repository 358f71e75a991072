// Stands in for the Sage accounting program's SDO COM API (the SDOEngine of SageDataObject100 ...
// SageDataObject300), a host program that cannot be had here. One plain engine serves the 21 thin
// SDOEngine classes in Versions.cs. A company is a folder holding setup.dta; its records are kept
// as plain tab-separated files, one per object name (SalesRecord.tsv, StockRecord.tsv, ...), so
// whatever is posted can be read back. Postings are stored as they are given: ledgers, balances
// and stock levels are not recalculated. Registration is never granted by this stand-in.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;

namespace SageDataObject
{
    public class ErrorInfo
    {
        public string Text { get; set; } = "";
    }

    public class Engine
    {
        // The stand-in never registers SDO by itself; only a test's own call may set this.
        public static bool Registered { get; set; }

        public ErrorInfo LastError { get; } = new ErrorInfo();
        public Workspaces Workspaces { get; }

        public Engine() { Workspaces = new Workspaces(this); }

        public bool IsRegistered => Registered;

        public bool Register(string serial, string activationCode, string applicationName, string companyName, int version)
        {
            LastError.Text = "SDO registration refused: this stand-in does not register.";
            return false;
        }

        /// <summary>The company at BasePath, or else the first company found under it; "" when none.</summary>
        public string SelectCompany(string basePath)
        {
            var found = Company.Find(basePath);
            return found.Count > 0 ? found[0].Path : "";
        }
    }

    public class Workspaces : List<Workspace>
    {
        private readonly Engine engine;
        internal Workspaces(Engine engine) { this.engine = engine; }

        public Workspace Add(string name)
        {
            var workspace = new Workspace(engine, name);
            base.Add(workspace);
            return workspace;
        }
    }

    public class Company
    {
        public string Name { get; set; }
        public string Path { get; set; }

        public static bool IsCompany(string path) => File.Exists(System.IO.Path.Combine(path, "setup.dta"));

        /// <summary>The company name is the text from offset 3 of setup.dta, up to 60 bytes.</summary>
        public static string ReadName(string path)
        {
            var bytes = File.ReadAllBytes(System.IO.Path.Combine(path, "setup.dta"));
            var text = new string(bytes.Skip(3).Take(60).Select(b => b < 32 ? ' ' : (char)b).ToArray());
            return text.Trim();
        }

        public static List<Company> Find(string searchPath)
        {
            var found = new List<Company>();
            if (!Directory.Exists(searchPath)) return found;
            if (IsCompany(searchPath)) found.Add(new Company { Name = ReadName(searchPath), Path = searchPath });
            foreach (var folder in Directory.GetDirectories(searchPath).OrderBy(f => f, StringComparer.Ordinal))
                found.AddRange(Find(folder));
            return found;
        }
    }

    public class Workspace
    {
        private readonly Engine engine;
        private string companyPath;

        public string Name { get; }
        public bool UI { get; set; }
        // The stand-in is the plain Accounts program (the sdoProgramAccount code of every version).
        public int ProgramType => 0;

        internal Workspace(Engine engine, string name) { this.engine = engine; Name = name; }

        public bool IsValidUser(string path, string userName, string password, string applicationName)
        {
            if (!Company.IsCompany(path))
            {
                engine.LastError.Text = "No Sage company data at " + path;
                throw new InvalidOperationException(engine.LastError.Text);
            }
            foreach (var user in new Table(path, "Users").Rows)
                if (string.Equals(Table.Text(user, "NAME"), userName, StringComparison.OrdinalIgnoreCase)
                    && Table.Text(user, "PASSWORD") == (password ?? ""))
                    return true;
            engine.LastError.Text = "Invalid user name or password.";
            return false;
        }

        public bool Connect(string path, string userName, string password, string machineName)
        {
            if (!IsValidUser(path, userName, password, Name)) return false;
            companyPath = path;
            return true;
        }

        public void Disconnect() { companyPath = null; }

        public object CreateObject(string name)
        {
            if (companyPath == null)
            {
                engine.LastError.Text = "Not connected to a company.";
                throw new InvalidOperationException(engine.LastError.Text);
            }
            if (name.EndsWith("Post", StringComparison.OrdinalIgnoreCase))
                return new Post(companyPath, name.Substring(0, name.Length - 4));
            return new Record(companyPath, name);
        }

        public List<Company> GetCompanies(string searchPath) => Company.Find(searchPath);
    }
}
