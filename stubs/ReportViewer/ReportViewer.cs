// Stands in for Microsoft.Reporting.WinForms, the report renderer that LansaRix's history reports
// show: ReportViewer, LocalReport, ReportDataSource and ReportParameter. It is a plain stand-in:
// the report layout is not rendered; RefreshReport lists the parameters and each data source's
// rows as text. Only the members that LansaRix calls are here.
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Text;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public class ReportViewer : UserControl
    {
        private readonly TextBox page = new TextBox
        {
            Dock = DockStyle.Fill,
            Multiline = true,
            ReadOnly = true,
            ScrollBars = ScrollBars.Both,
            WordWrap = false,
        };

        public ReportViewer()
        {
            Controls.Add(page);
        }

        public LocalReport LocalReport { get; } = new LocalReport();

        public bool ShowBackButton { get; set; } = true;

        public bool ShowDocumentMapButton { get; set; } = true;

        public bool ShowPromptAreaButton { get; set; } = true;

        /// <summary>Shows the report's parameters, then each data source's columns and rows, tab separated.</summary>
        public void RefreshReport()
        {
            var text = new StringBuilder();
            text.AppendLine(LocalReport.ReportEmbeddedResource);
            foreach (ReportParameter parameter in LocalReport.Parameters.Values)
            {
                text.AppendLine(parameter.Name + ": " + parameter.Value);
            }
            foreach (ReportDataSource source in LocalReport.DataSources)
            {
                IList rows = source.Value is IListSource listSource ? listSource.GetList() : source.Value as IList;
                text.AppendLine();
                text.AppendLine(source.Name + " (" + (rows?.Count ?? 0) + " rows)");
                if (rows == null)
                {
                    continue;
                }
                PropertyDescriptorCollection columns = rows is ITypedList typed
                    ? typed.GetItemProperties(null)
                    : rows.Count > 0 ? TypeDescriptor.GetProperties(rows[0]) : PropertyDescriptorCollection.Empty;
                text.AppendLine(string.Join("\t", columns.Cast<PropertyDescriptor>().Select(c => c.Name)));
                foreach (object row in rows)
                {
                    text.AppendLine(string.Join("\t", columns.Cast<PropertyDescriptor>().Select(c => c.GetValue(row))));
                }
            }
            page.Text = text.ToString();
        }
    }

    public class LocalReport
    {
        public Collection<ReportDataSource> DataSources { get; } = new Collection<ReportDataSource>();

        /// <summary>The name of the report layout resource in the calling program.</summary>
        public string ReportEmbeddedResource { get; set; }

        internal Dictionary<string, ReportParameter> Parameters { get; } = new Dictionary<string, ReportParameter>();

        /// <summary>Sets each parameter, replacing any set before under the same name.</summary>
        public void SetParameters(IEnumerable<ReportParameter> parameters)
        {
            foreach (ReportParameter parameter in parameters)
            {
                Parameters[parameter.Name] = parameter;
            }
        }
    }

    public class ReportDataSource
    {
        /// <summary>The data set name the report layout refers to.</summary>
        public string Name { get; set; }

        /// <summary>The rows: a list, a binding source or a table.</summary>
        public object Value { get; set; }
    }

    public class ReportParameter
    {
        public ReportParameter(string name, string value)
        {
            Name = name;
            Value = value;
        }

        internal string Name { get; }

        internal string Value { get; }
    }
}
