using System;
using System.Text.RegularExpressions;

namespace MiviRio {
    /// <summary>
    /// Helper Methods for Text Manipulation
    /// </summary>
    public class Text {

        /// <summary>
        /// Converts a string to proper case, handling O', Mac and Mc prefixes
        /// </summary>
        public static string ToProperCase(string TextToFormat) {
            string[] Split = TextToFormat.Split(' ');
            // E is fixed at the last index once, so the loop visits every word exactly once.
            for (int E = (Split.Length - 1), I = 0; I <= E; I++) {
                var Txt = Split[I].ToUpper();
                // Single-character words are only upper-cased, so "a" becomes "A".
                if (Txt.Length > 1) {
                    if (Txt == "AND") {
                        Txt = "and";
                    } else if (Txt.Length > 2 && Txt.IndexOf("O'") == 0) {
                        Txt = Txt.Substring(0, 1).ToUpper() + "'" + Txt.Substring(2, 1).ToUpper() + Txt.Substring(3).ToLower();
                    } else if (Txt.Length > 3 && Txt.IndexOf("MAC") == 0) {
                        // "MACDONALD" becomes "MacDonald"; this branch runs before Mc so Mac is
                        // not read as Mc.
                        Txt = Txt.Substring(0, 1).ToUpper() + "ac" + Txt.Substring(3, 1).ToUpper() + Txt.Substring(4).ToLower();
                    } else if (Txt.Length > 2 && Txt.IndexOf("MC") == 0) {
                        Txt = Txt.Substring(0, 1).ToUpper() + "c" + Txt.Substring(2, 1).ToUpper() + Txt.Substring(3).ToLower();
                    } else {
                        Txt = Txt.Substring(0, 1).ToUpper() + Txt.Substring(1).ToLower();
                    }
                    Split[I] = Txt;
                } else {
                    Split[I] = Txt;
                }
            }
            return String.Join(" ", Split);
        }

        /// <summary>
        /// Replaces characters that can break Xml
        /// </summary>
        public static string FixForXML(string Input) {
            // Escaping every & then folding "&amp;amp;" back keeps an already escaped &amp; from
            // doubling. Control characters 0x01 to 0x1F, tab and newline included, are removed.
            return Regex.Replace(Regex.Replace(Regex.Replace(Input, "&", "&amp;", RegexOptions.IgnoreCase), "&amp;amp;", "&amp;", RegexOptions.IgnoreCase).Replace("<", "&lt;").Replace(">", "&gt;"), @"[\x01-\x1F]+", "");
        }
    }
}
