// Stands in for the DataStreams library's common reader parts (DataStreams.Common): the reader
// settings and the spreadsheet reader that XlsReader and XlsxReader share. The work is handed on
// to the ExcelDataReader package; only the members that LansaRix calls are here.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using ExcelDataReader;

namespace DataStreams.Common
{
    public class ReaderSettings
    {
        /// <summary>True when the first row holds the column names.</summary>
        public bool HasHeaders { get; set; }
    }

    /// <summary>Reads one worksheet of a workbook into a table of text columns.</summary>
    public abstract class SpreadsheetReader
    {
        private readonly Stream stream;
        private readonly IExcelDataReader reader;
        private string[] headers;

        private protected SpreadsheetReader(string path, Func<Stream, IExcelDataReader> open)
        {
            stream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite);
            reader = open(stream);
        }

        public ReaderSettings Settings { get; } = new ReaderSettings();

        /// <summary>The worksheet read, counted from 0.</summary>
        public int CurrentSheet { get; set; }

        /// <summary>The header row as written, or the column names when there is none.</summary>
        public string[] Headers
        {
            get
            {
                DataTable table = Table;
                return headers ?? table.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
            }
        }

        /// <summary>The current worksheet, read anew on each call.</summary>
        public DataTable Table
        {
            get
            {
                reader.Reset();
                for (int sheet = 0; sheet < CurrentSheet; sheet++)
                {
                    reader.NextResult();
                }
                var table = new DataTable();
                headers = null;
                while (reader.Read())
                {
                    var values = new object[reader.FieldCount];
                    for (int i = 0; i < values.Length; i++)
                    {
                        values[i] = reader.GetValue(i) ?? DBNull.Value;
                    }
                    if (Settings.HasHeaders && headers == null)
                    {
                        headers = values.Select(v => Convert.ToString(v)).ToArray();
                        Columns.Add(table, headers, headers.Length);
                    }
                    else
                    {
                        Columns.AddRow(table, headers, values);
                    }
                }
                return table;
            }
        }

        public void Close()
        {
            reader.Dispose();
            stream.Dispose();
        }
    }

    /// <summary>Names the columns of a table read from a file.</summary>
    internal static class Columns
    {
        /// <summary>
        /// Adds columns up to count. A column takes its header; one without a header, with a blank
        /// one or with one already used is named by its position: Column1, Column2 and so on.
        /// </summary>
        internal static void Add(DataTable table, IList<string> headers, int count)
        {
            for (int i = table.Columns.Count; i < count; i++)
            {
                string name = headers != null && i < headers.Count ? headers[i] : "";
                if (name.Trim() == "" || table.Columns.Contains(name))
                {
                    name = "Column" + (i + 1);
                }
                // A header that already took this position's name leaves the default one.
                table.Columns.Add(table.Columns.Contains(name) ? null : name, typeof(string));
            }
        }

        internal static void AddRow(DataTable table, IList<string> headers, object[] values)
        {
            Add(table, headers, values.Length);
            table.Rows.Add(values);
        }
    }
}
