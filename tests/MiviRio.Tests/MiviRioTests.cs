/*
 * xUnit tests for MiviRio's text helpers, which handle proper casing and XML escaping, and its
 * data helpers, which build DataTables from enums and delete rows.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using MiviRio;
using MiviRio.DataExtensions;
using Xunit;

namespace MiviRio.Tests {
    public class MiviRioTests {
        /// <summary>
        /// Only Next_Day carries attributes, so the other members exercise the fallbacks used when
        /// those attributes are missing.
        /// </summary>
        public enum Delivery {
            [Description("Next day")] [DefaultValue("ND")] Next_Day = 1,
            Second_Class = 2,
            Collect = 3
        }

        [Fact]
        public void ToProperCaseHandlesPrefixesAndAnd() {
            // Prefixes such as O', Mac and Mc capitalise the following letter, "AND" becomes
            // lowercase and a lone letter is capitalised.
            Assert.Equal("O'Brien MacDonald McGregor and Smith A", Text.ToProperCase("o'brien MACDONALD mcgregor AND smith a"));
        }

        [Fact]
        public void FixForXmlEscapesAmpersandsOnceAndDropsControlCharacters() {
            // The existing &amp; is not escaped a second time, and the tab is removed while the
            // space before it stays.
            Assert.Equal("Tom &amp; Jerry &amp; Co", Text.FixForXML("Tom & Jerry &amp; \tCo"));
            Assert.Equal("&lt;b&gt;Tom&lt;/b&gt;", Text.FixForXML("<b>Tom</b>"));
        }

        [Fact]
        public void EnumToDataTableListsNamesAndLeavesOutExcludedValues() {
            Type T = typeof(Delivery);
            // Value 3 is excluded; underscores in names become spaces in Text, and Value is stored
            // as a string.
            var DT = Enums.EnumToDataTable(ref T, new List<int> { 3 });
            Assert.Equal(2, DT.Rows.Count);
            Assert.Equal("Next Day", DT.Rows[0]["Text"]);
            Assert.Equal("2", DT.Rows[1]["Value"]);
        }

        [Fact]
        public void EnumWithDescriptionsToDataTableReadsDescriptionAndDefaultValue() {
            object T = typeof(Delivery);
            // Text comes from Description when present and from the member name otherwise; a
            // missing DefaultValue becomes DBNull.
            var DT = Enums.EnumWithDescriptionsToDataTable(ref T, new List<int> { 2 });
            Assert.Equal(2, DT.Rows.Count);
            Assert.Equal("Next day", DT.Rows[0]["Text"]);
            Assert.Equal("ND", DT.Rows[0]["DefaultValue"]);
            Assert.Equal("Collect", DT.Rows[1]["Text"]);
            Assert.Equal(DBNull.Value, DT.Rows[1]["DefaultValue"]);
        }

        [Fact]
        public void DeleteAndDeleteAllRemoveRows() {
            var DT = new DataTable();
            DT.Columns.Add("ID", typeof(int));
            for (int I = 1; I <= 4; I++) DT.Rows.Add(I);
            // Once changes are accepted, deleted rows stay in Rows marked as Deleted, so the
            // checks use Select, which returns only current rows.
            DT.AcceptChanges();
            DataHelpers.Delete(DT, "ID > 2");
            Assert.Equal(2, DT.Select().Length);
            DataHelpers.DeleteAll(DT);
            Assert.Empty(DT.Select());
        }
    }
}
