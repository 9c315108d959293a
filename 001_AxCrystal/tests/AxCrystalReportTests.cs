/*
 * Checks that an AxCrystalReport whose ActiveX control was never created rejects a property read,
 * a property write and a method call, each with the exception AxHost would build for that member
 * name and access kind.
 */
using System.Windows.Forms;
using AxCrystal;
using Xunit;

/// <summary>
/// Before the ActiveX control exists, every member of the wrapper refuses with
/// InvalidActiveXStateException naming the member and the kind of access.
/// </summary>
public class AxCrystalReportTests
{
    /// <summary>
    /// Assert.Throws needs exactly InvalidActiveXStateException, not a derived type, and the thrown
    /// exception's ToString text is returned for comparison with one built directly.
    /// </summary>
    static string Refusal(System.Action access) => Assert.Throws<AxHost.InvalidActiveXStateException>(access).ToString();

    [Fact]
    public void PropertyGetBeforeTheControlExists()
    {
        // The report is never sited on a form, so its control is never created.
        using var report = new AxCrystalReport();
        Assert.Equal(new AxHost.InvalidActiveXStateException("ReportFileName", AxHost.ActiveXInvokeKind.PropertyGet).ToString(),
            Refusal(() => _ = report.ReportFileName));
    }

    [Fact]
    public void PropertySetBeforeTheControlExists()
    {
        using var report = new AxCrystalReport();
        Assert.Equal(new AxHost.InvalidActiveXStateException("Destination", AxHost.ActiveXInvokeKind.PropertySet).ToString(),
            Refusal(() => report.Destination = Crystal.DestinationConstants.ToWindow));
    }

    [Fact]
    public void MethodBeforeTheControlExists()
    {
        using var report = new AxCrystalReport();
        Assert.Equal(new AxHost.InvalidActiveXStateException("PrintReport", AxHost.ActiveXInvokeKind.MethodInvoke).ToString(),
            Refusal(() => report.PrintReport()));
    }
}
