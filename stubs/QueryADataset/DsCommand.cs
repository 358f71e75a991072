// Stands in for the QueryADataset library's DsCommand, which runs SQL over the tables of a
// DataSet. Only the statement that LansaRix hands it is here: "DELETE FROM <table> [WHERE
// <condition>]", the condition in DataTable.Select's expression syntax.
using System;
using System.Data;
using System.Text.RegularExpressions;

namespace QueryADataset
{
    public static class DsCommand
    {
        private static readonly Regex Delete = new Regex(
            @"^\s*DELETE\s+FROM\s+\[?(?<table>[^\s\]]+)\]?(\s+WHERE\s+(?<condition>.+?))?\s*;?\s*$",
            RegexOptions.IgnoreCase | RegexOptions.Singleline);

        /// <summary>
        /// Marks deleted every row of the named table that meets the condition, or every row when
        /// there is none; returns how many.
        /// </summary>
        public static int ExecuteNonQuery(string sql, DataSet dataSet)
        {
            Match match = Delete.Match(sql);
            if (!match.Success)
            {
                throw new NotSupportedException("Only DELETE FROM <table> [WHERE <condition>] can be run: " + sql);
            }
            DataRow[] rows = dataSet.Tables[match.Groups["table"].Value].Select(match.Groups["condition"].Value);
            foreach (DataRow row in rows)
            {
                row.Delete();
            }
            return rows.Length;
        }
    }
}
