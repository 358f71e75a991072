// Stands in for the DataStreams library's CSV reader (DataStreams.Csv.CsvReader). The work is
// handed on to Microsoft.VisualBasic.FileIO.TextFieldParser; only the members that LansaRix calls
// are here.
using System.Data;
using System.Linq;
using DataStreams.Common;
using Microsoft.VisualBasic.FileIO;

namespace DataStreams.Csv
{
    public class CsvReader
    {
        private readonly TextFieldParser parser;

        public CsvReader(string path)
        {
            parser = new TextFieldParser(path) { TextFieldType = FieldType.Delimited, HasFieldsEnclosedInQuotes = true };
            parser.SetDelimiters(",");
        }

        /// <summary>The header row as written, or the column names when there is none.</summary>
        public string[] Headers { get; private set; }

        /// <summary>Reads the rest of the file into a table of text columns.</summary>
        public DataTable ReadToEnd(bool hasHeaders)
        {
            var table = new DataTable();
            string[] headers = null;
            if (hasHeaders && !parser.EndOfData)
            {
                headers = parser.ReadFields();
                Columns.Add(table, headers, headers.Length);
            }
            while (!parser.EndOfData)
            {
                Columns.AddRow(table, headers, parser.ReadFields());
            }
            Headers = headers ?? table.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
            return table;
        }

        public void Close()
        {
            parser.Close();
        }
    }
}
