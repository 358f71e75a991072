/*
 * Turns an enum type into a DataTable with one row per member value, for binding as text and value
 * pairs. Both methods skip any integer found in the optional exclude list and show member names
 * with underscores as spaces. The second also reads each member's Description and DefaultValue
 * attributes through reflection.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Reflection;

namespace MiviRio {

    /// <summary>
    /// Helper methods for enums
    /// </summary>
    public class Enums {
        /// <summary>
        /// Columns are added without a type, so they hold strings: a member Not_Set = 0 gives Text
        /// "Not Set" and Value "0", unless 0 is excluded.
        /// </summary>
        public static DataTable EnumToDataTable(ref Type TheEnum, List<int> ExcludeValues = null) {
            if (ExcludeValues == null) {
                ExcludeValues = new List<int>();
            }
            var DT = new DataTable();
            DT.Columns.Add("Text");
            DT.Columns.Add("Value");
            foreach (var EnumValue in Enum.GetValues(TheEnum)) {
                // Convert.ToInt32 throws OverflowException for underlying values outside the int
                // range.
                int Value = Convert.ToInt32(EnumValue);
                if (!ExcludeValues.Contains(Value)) {
                    var NewRow = DT.NewRow();
                    NewRow["Value"] = Value;
                    NewRow["Text"] = Enum.GetName(TheEnum, Value).Replace("_", " ");
                    DT.Rows.Add(NewRow);
                }
            }
            return DT;
        }

        public static DataTable EnumWithDescriptionsToDataTable(ref object TheEnum, List<int> ExcludeValues = null) {
            if (ExcludeValues == null) {
                ExcludeValues = new List<int>();
            }
            var DT = new DataTable();
            DT.Columns.Add("Text");
            DT.Columns.Add("Value");
            DT.Columns.Add("DefaultValue");
            foreach (var EnumValue in Enum.GetValues((Type)TheEnum)) {
                int Value = Convert.ToInt32(EnumValue);
                if (!ExcludeValues.Contains(Value)) {
                    var NR = DT.NewRow();
                    NR["Value"] = Value;
                    var Txt = Enum.GetName((Type)TheEnum, Value);
                    NR["Text"] = Txt.Replace("_", " ");
                    // TheEnum must hold a Type; calling its GetMember by the member name returns
                    // that member's field, whose attributes are read below.
                    var MI = (MemberInfo[])TheEnum.GetType().InvokeMember("GetMember", BindingFlags.InvokeMethod, null, TheEnum, new object[] { Txt });
                    if (MI != null && MI.Length > 0) {
                        var Desc = MI[0].GetCustomAttributes(typeof(DescriptionAttribute), false);
                        if (Desc != null && Desc.Length > 0) {
                            // A Description attribute replaces the underscore-spaced name
                            // entirely.
                            NR["Text"] = ((DescriptionAttribute)Desc[0]).Description;
                        }
                        var DefVal = MI[0].GetCustomAttributes(typeof(DefaultValueAttribute), false);
                        if (DefVal != null && DefVal.Length > 0) {
                            // Members without a DefaultValue attribute leave this column as
                            // DBNull.
                            NR["DefaultValue"] = ((DefaultValueAttribute)DefVal[0]).Value;
                        }
                    }
                    DT.Rows.Add(NR);
                }
            }
            return DT;
        }
    }
}
