// Stand-in for the Crystal Reports viewer control: instead of rendering the report, it shows
// which report it was given and each parameter name and value set on it. Its Text holds the same.
using System.Linq;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public enum ToolPanelViewType { None, GroupTree, ParameterPanel }

    public class CrystalReportViewer : UserControl
    {
        readonly TextBox content = new TextBox { Multiline = true, ReadOnly = true, Dock = DockStyle.Fill };
        object reportSource;

        public CrystalReportViewer()
        {
            Controls.Add(content);
        }

        public int ActiveViewIndex { get; set; }
        public bool DisplayStatusBar { get; set; } = true;
        public bool ShowLogo { get; set; } = true;
        public ToolPanelViewType ToolPanelView { get; set; }

        public object ReportSource
        {
            get => reportSource;
            set
            {
                reportSource = value;
                Text = Describe(value);
                content.Text = Text.Replace("\n", "\r\n");
            }
        }

        static string Describe(object source)
        {
            if (source == null) return "";
            string name = (source as ReportClass)?.ResourceName ?? source.GetType().Name;
            var lines = new[] { "Report: " + name };
            if (source is ReportDocument report)
                lines = lines.Concat(report.DataDefinition.ParameterFields.Select(p => p.Name + " = " + p.Value)).ToArray();
            return string.Join("\n", lines);
        }
    }
}
