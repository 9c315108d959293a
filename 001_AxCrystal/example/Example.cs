// Example: a form that hosts the Crystal Reports control and prints a report to a window.
// Usage: AxCrystal.Example <report.rpt>
using System;
using System.Windows.Forms;
using AxCrystal;

static class Example
{
    [STAThread]
    static void Main(string[] args)
    {
        var form = new Form { Text = "AxCrystal example" };
        var report = new AxCrystalReport();
        ((System.ComponentModel.ISupportInitialize)report).BeginInit();
        form.Controls.Add(report);
        ((System.ComponentModel.ISupportInitialize)report).EndInit();
        var print = new Button { Text = "Print", Dock = DockStyle.Bottom };
        print.Click += (sender, e) =>
        {
            report.ReportFileName = args.Length > 0 ? args[0] : "report.rpt";
            report.Destination = Crystal.DestinationConstants.ToWindow;
            MessageBox.Show("PrintReport returned " + report.PrintReport());
        };
        form.Controls.Add(print);
        Application.Run(form);
    }
}
