/*
 * Marks rows of a DataTable as deleted, either every row or those matching a filter expression.
 */
using System.Data;

namespace MiviRio.DataExtensions {
    public static class DataHelpers {
        public static void DeleteAll(DataTable Table) {
            // Select returns a new array, so deleting rows inside the loop does not disturb it.
            foreach (DataRow Row in Table.Select()) {
                Row.Delete();
            }
        }

        public static void Delete(DataTable Table, string SQL) {
            foreach (DataRow Row in Table.Select(SQL)) {
                Row.Delete();
            }
        }
    }
}
