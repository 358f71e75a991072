// Stands in for the DataStreams library's Excel readers (DataStreams.Xls.XlsReader for .xls,
// DataStreams.Xlsx.XlsxReader for .xlsx). The work is handed on to the ExcelDataReader package;
// only the members that LansaRix calls are here, in DataStreams.Common.SpreadsheetReader.
using DataStreams.Common;
using ExcelDataReader;

namespace DataStreams.Xls
{
    public class XlsReader : SpreadsheetReader
    {
        public XlsReader(string path) : base(path, stream => ExcelReaderFactory.CreateBinaryReader(stream))
        {
        }
    }
}

namespace DataStreams.Xlsx
{
    public class XlsxReader : SpreadsheetReader
    {
        public XlsxReader(string path) : base(path, stream => ExcelReaderFactory.CreateOpenXmlReader(stream))
        {
        }
    }
}
