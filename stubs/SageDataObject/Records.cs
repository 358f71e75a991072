// Stands in for the SDO record and posting objects (SalesRecord, StockRecord, SetupData,
// ControlData, CurrencyData, SOPPost, InvoicePost, ...). Part of the plain SDO stand-in described
// in Engine.cs: each object name is one tab-separated file in the company folder, its first line
// the field names, its second line their types, then one line per record.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;

namespace SageDataObject
{
    /// <summary>One object's records, read from and written back to its file.</summary>
    public class Table
    {
        private readonly string file;
        public List<Dictionary<string, object>> Rows { get; } = new List<Dictionary<string, object>>();

        public Table(string companyPath, string name)
        {
            file = Path.Combine(companyPath, name + ".tsv");
            if (!File.Exists(file)) return;
            var lines = File.ReadAllLines(file);
            if (lines.Length < 2) return;
            var names = lines[0].Split('\t');
            var types = lines[1].Split('\t');
            foreach (var line in lines.Skip(2))
            {
                var cells = line.Split('\t');
                var row = NewRow();
                for (int i = 0; i < names.Length && i < cells.Length; i++)
                    if (cells[i] != "") row[names[i]] = Parse(Unescape(cells[i]), types[i]);
                Rows.Add(row);
            }
        }

        public static Dictionary<string, object> NewRow() => new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);

        public static string Text(Dictionary<string, object> row, string name) =>
            row.TryGetValue(name, out var value) && value != null ? Convert.ToString(value, CultureInfo.InvariantCulture) : "";

        public void Save()
        {
            var names = Rows.SelectMany(r => r.Keys).Distinct(StringComparer.OrdinalIgnoreCase).ToList();
            var types = names.Select(n => Rows.Select(r => r.TryGetValue(n, out var v) ? v : null)
                                              .FirstOrDefault(v => v != null)?.GetType().Name ?? "String").ToList();
            var lines = new List<string> { string.Join("\t", names), string.Join("\t", types) };
            foreach (var row in Rows)
                lines.Add(string.Join("\t", names.Select(n => Escape(Format(row.TryGetValue(n, out var v) ? v : null)))));
            File.WriteAllLines(file, lines);
        }

        private static string Format(object value)
        {
            if (value == null) return "";
            if (value is DateTime date) return date.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
            if (value is bool flag) return flag ? "True" : "False";
            return Convert.ToString(value, CultureInfo.InvariantCulture);
        }

        private static object Parse(string text, string type)
        {
            var target = Type.GetType("System." + type);
            if (target == null || target == typeof(string)) return text;
            try { return Convert.ChangeType(text, target, CultureInfo.InvariantCulture); }
            catch (FormatException) { return text; }
        }

        private static string Escape(string text) =>
            text.Replace("\\", "\\\\").Replace("\t", "\\t").Replace("\r", "\\r").Replace("\n", "\\n");

        private static string Unescape(string text)
        {
            var result = new System.Text.StringBuilder();
            for (int i = 0; i < text.Length; i++)
            {
                if (text[i] != '\\' || i + 1 == text.Length) { result.Append(text[i]); continue; }
                char next = text[++i];
                result.Append(next == 't' ? '\t' : next == 'r' ? '\r' : next == 'n' ? '\n' : next);
            }
            return result.ToString();
        }
    }

    public class Field
    {
        private readonly Fields owner;
        public string Name { get; }
        internal Field(Fields owner, string name) { this.owner = owner; Name = name; }

        public object Value
        {
            get => owner.Values.TryGetValue(Name, out var value) ? value : null;
            set { owner.Values[Name] = value; owner.Assigned.Add(Name); }
        }
    }

    /// <summary>The fields of one record buffer. A field never written reads as Nothing.</summary>
    public class Fields : IEnumerable
    {
        internal Dictionary<string, object> Values = Table.NewRow();
        internal HashSet<string> Assigned = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        public Field this[string name] => new Field(this, name);
        public int Count => Values.Count;
        public IEnumerator GetEnumerator() => Values.Keys.ToList().Select(n => new Field(this, n)).GetEnumerator();

        internal void Load(Dictionary<string, object> row)
        {
            Values = new Dictionary<string, object>(row, StringComparer.OrdinalIgnoreCase);
            Assigned.Clear();
        }
    }

    /// <summary>A record object: a cursor over one object's records with an edit buffer.</summary>
    public class Record
    {
        private readonly string companyPath, name;
        private readonly Table table;
        private readonly List<Dictionary<string, object>> rows;
        private readonly KeyValuePair<string, object>? link;
        private int position = -1, mode;   // mode: 0 browsing, 1 adding, 2 editing

        public Fields Fields { get; } = new Fields();

        public Record(string companyPath, string name, KeyValuePair<string, object>? link = null)
        {
            this.companyPath = companyPath; this.name = name; this.link = link;
            table = new Table(companyPath, name);
            rows = link == null ? table.Rows
                 : table.Rows.Where(r => Table.Text(r, link.Value.Key) == Convert.ToString(link.Value.Value, CultureInfo.InvariantCulture)).ToList();
            Go(0);
        }

        public int Count => rows.Count;
        public int RecordNumber => position + 1;

        private bool Go(int index)
        {
            if (index < 0 || index >= rows.Count) return false;
            position = index; mode = 0;
            Fields.Load(rows[index]);
            return true;
        }

        public bool Read(int recordNumber) => Go(recordNumber - 1);
        public bool Move(int recordNumber) => Go(recordNumber - 1);
        public bool MoveFirst() => Go(0);
        public bool MoveLast() => Go(rows.Count - 1);
        public bool MoveNext() => Go(position + 1);
        public bool MovePrev() => Go(position - 1);

        /// <summary>Finds the first record whose fields equal (or, partly, start with) those set since the last move.</summary>
        public bool Find(bool partialMatch)
        {
            var keys = Fields.Assigned.ToDictionary(k => k, k => Table.Text(Fields.Values, k));
            if (keys.Count == 0) return false;
            for (int i = 0; i < rows.Count; i++)
                if (keys.All(k => partialMatch
                        ? Table.Text(rows[i], k.Key).StartsWith(k.Value, StringComparison.OrdinalIgnoreCase)
                        : string.Equals(Table.Text(rows[i], k.Key), k.Value, StringComparison.OrdinalIgnoreCase)))
                    return Go(i);
            return false;
        }

        public bool AddNew()
        {
            Fields.Load(link == null ? Table.NewRow() : new Dictionary<string, object> { [link.Value.Key] = link.Value.Value });
            mode = 1;
            return true;
        }

        public bool Edit()
        {
            if (position < 0) return false;
            mode = 2;
            return true;
        }

        /// <summary>
        /// Writes the buffer with no check of its field values and returns false only when neither
        /// AddNew nor Edit came first, whereas the library's record Update can also return False
        /// when it refuses the record.
        /// </summary>
        public bool Update()
        {
            if (mode == 1)
            {
                var row = new Dictionary<string, object>(Fields.Values, StringComparer.OrdinalIgnoreCase);
                table.Rows.Add(row);
                if (link != null) rows.Add(row);
                position = rows.Count - 1;
            }
            else if (mode == 2)
            {
                foreach (var field in Fields.Values) rows[position][field.Key] = field.Value;
            }
            else return false;
            table.Save();
            return Go(position);
        }

        public void CancelUpdate()
        {
            if (!Go(position)) { Fields.Load(Table.NewRow()); mode = 0; }
        }

        public bool Remove()
        {
            if (position < 0) return false;
            table.Rows.Remove(rows[position]);
            if (link != null) rows.RemoveAt(position);
            table.Save();
            if (!Go(Math.Min(position, rows.Count - 1))) { position = -1; Fields.Load(Table.NewRow()); }
            return true;
        }

        /// <summary>The items of this header record (SOPRecord gives its SOPItem lines).</summary>
        public Record Link
        {
            get
            {
                var prefix = name.EndsWith("Record", StringComparison.OrdinalIgnoreCase) ? name.Substring(0, name.Length - 6) : name;
                var key = Post.NumberField(prefix);
                return new Record(companyPath, prefix + "Item", new KeyValuePair<string, object>(key, Fields[key].Value));
            }
        }
    }

    /// <summary>A posting's header fields, also reachable as Header.Fields.</summary>
    public class Header : Fields
    {
        public Fields Fields => this;
    }

    public class Item
    {
        public Fields Fields { get; } = new Fields();
    }

    public class Items : List<Item>
    {
        public Item Add()
        {
            var item = new Item();
            base.Add(item);
            return item;
        }
    }

    /// <summary>
    /// A posting object (SOPPost, InvoicePost, POPPost): a header and its item lines, written on
    /// Update to the header's XRecord file and the lines' XItem file under one document number.
    /// </summary>
    public class Post
    {
        private readonly string companyPath, prefix;
        private object postedNumber;

        public Header Header { get; } = new Header();
        public Items Items { get; } = new Items();

        internal Post(string companyPath, string prefix) { this.companyPath = companyPath; this.prefix = prefix; }

        internal static string NumberField(string prefix) =>
            prefix.Equals("Invoice", StringComparison.OrdinalIgnoreCase) ? "INVOICE_NUMBER" : "ORDER_NUMBER";

        public int GetNextNumber()
        {
            var key = NumberField(prefix);
            var numbers = new Table(companyPath, prefix + "Record").Rows
                .Select(r => int.TryParse(Table.Text(r, key), out var n) ? n : 0);
            return numbers.DefaultIfEmpty(0).Max() + 1;
        }

        /// <summary>
        /// Returns true on every call and checks neither the header nor the item lines, unlike the
        /// library, whose Update returns False when a posting can't be made, so a failed posting
        /// can't be produced with this stub.
        /// </summary>
        public bool Update()
        {
            var key = NumberField(prefix);
            if (Header[key].Value == null || Table.Text(Header.Values, key) == "" || Table.Text(Header.Values, key) == "0")
                Header[key].Value = GetNextNumber();
            var headers = new Table(companyPath, prefix + "Record");
            headers.Rows.Add(new Dictionary<string, object>(Header.Values, StringComparer.OrdinalIgnoreCase));
            var lines = new Table(companyPath, prefix + "Item");
            int itemNumber = 0;
            foreach (var item in Items)
            {
                var row = new Dictionary<string, object>(item.Fields.Values, StringComparer.OrdinalIgnoreCase);
                row[key] = Header[key].Value;
                row["ITEM_NUMBER"] = ++itemNumber;
                lines.Rows.Add(row);
            }
            headers.Save();
            lines.Save();
            postedNumber = Header[key].Value;
            return true;
        }

        /// <summary>After Update, the header record just posted; before it, Nothing.</summary>
        public Record Link
        {
            get
            {
                if (postedNumber == null) return null;
                var record = new Record(companyPath, prefix + "Record");
                record.Fields[NumberField(prefix)].Value = postedNumber;
                return record.Find(false) ? record : null;
            }
        }
    }
}
