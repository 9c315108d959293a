/*
 * Implements the Crystal.CrystalReportEvents interface, keeping the AxCrystalReport it was built
 * with.
 */
namespace AxCrystal
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// No COM class interface is generated, so COM sees only the implemented interfaces.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxCrystalReportEventMulticaster : Crystal.CrystalReportEvents
    {
        private AxCrystalReport parent;

        public AxCrystalReportEventMulticaster(AxCrystalReport parent)
        {
            this.parent = parent;
        }
    }
}
