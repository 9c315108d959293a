// Stand-in for the interop types of the Crystal Reports ActiveX control's COM type library
// (namespace Crystal), which can't be had here. It declares just the members that AxCrystalReport
// and its event multicaster use; the control itself is hosted only where COM is (Windows).
namespace Crystal
{
    /// <summary>The control's dispatch interface, as AxCrystalReport calls it.</summary>
    public interface CrystalCtrl
    {
        string ReportFileName { get; set; }
        short WindowLeft { get; set; }
        short WindowTop { get; set; }
        short WindowWidth { get; set; }
        short WindowHeight { get; set; }
        string WindowTitle { get; set; }
        bool WindowControlBox { get; set; }
        bool WindowMaxButton { get; set; }
        bool WindowMinButton { get; set; }
        string PrintFileName { get; set; }
        string SelectionFormula { get; set; }
        string GroupSelectionFormula { get; set; }
        int WindowParentHandle { get; set; }
        short CopiesToPrinter { get; set; }
        short Action { get; set; }
        short LastErrorNumber { get; set; }
        string LastErrorString { get; set; }
        string Connect { get; set; }
        int SessionHandle { get; set; }
        string UserName { get; set; }
        string Password { get; set; }
        DestinationConstants Destination { get; set; }
        PrintFileTypeConstants PrintFileType { get; set; }
        WindowBorderStyleConstants WindowBorderStyle { get; set; }
        string BoundReportHeading { get; set; }
        bool BoundReportFooter { get; set; }
        ReportSourceConstants ReportSource { get; set; }
        short DetailCopies { get; set; }
        bool DiscardSavedData { get; set; }
        string EMailCCList { get; set; }
        string EMailMessage { get; set; }
        string EMailSubject { get; set; }
        string EMailToList { get; set; }
        short MarginBottom { get; set; }
        short MarginLeft { get; set; }
        short MarginRight { get; set; }
        short MarginTop { get; set; }
        short PrintDay { get; set; }
        PrinterCollationConstants PrinterCollation { get; set; }
        short PrinterCopies { get; set; }
        string PrinterDriver { get; set; }
        string PrinterName { get; set; }
        string PrinterPort { get; set; }
        short PrinterStartPage { get; set; }
        short PrinterStopPage { get; set; }
        string PrintFileCharSepQuote { get; set; }
        string PrintFileCharSepSeparator { get; set; }
        bool PrintFileUseRptDateFmt { get; set; }
        bool PrintFileUseRptNumberFmt { get; set; }
        short PrintMonth { get; set; }
        short PrintYear { get; set; }
        int RecordsPrinted { get; set; }
        int RecordsRead { get; set; }
        int RecordsSelected { get; set; }
        short ReportDisplayPage { get; set; }
        short ReportLatestPage { get; set; }
        short ReportStartPage { get; set; }
        string SQLQuery { get; set; }
        short Status { get; set; }
        bool WindowControls { get; set; }
        WindowStateConstants WindowState { get; set; }
        int DialogParentHandle { get; set; }
        bool ProgressDialog { get; set; }
        string ExchangeProfile { get; set; }
        string ExchangePassword { get; set; }
        string ExchangeFolder { get; set; }
        string PrintFileODBCSource { get; set; }
        string PrintFileODBCUser { get; set; }
        string PrintFileODBCPassword { get; set; }
        string PrintFileODBCTable { get; set; }
        short PrintFileLinesPerPage { get; set; }
        string SubreportToChange { get; set; }
        string ReportTitle { get; set; }
        string GridSource { get; set; }
        bool WindowShowGroupTree { get; set; }
        bool WindowAllowDrillDown { get; set; }
        bool WindowShowNavigationCtls { get; set; }
        bool WindowShowCancelBtn { get; set; }
        bool WindowShowPrintBtn { get; set; }
        bool WindowShowExportBtn { get; set; }
        bool WindowShowZoomCtl { get; set; }
        bool WindowShowCloseBtn { get; set; }
        bool WindowShowProgressCtls { get; set; }
        bool WindowShowSearchBtn { get; set; }
        bool WindowShowPrintSetupBtn { get; set; }
        bool WindowShowRefreshBtn { get; set; }
        IRowCursor DataSource { get; set; }
        string get_Formulas(short index);
        void set_Formulas(short index, string px);
        string get_SortFields(short index);
        void set_SortFields(short index, string px);
        string get_GroupSortFields(short index);
        void set_GroupSortFields(short index, string px);
        string get_DataFiles(short index);
        void set_DataFiles(short index, string px);
        string get_GroupCondition(short index);
        void set_GroupCondition(short index, string px);
        string get_SectionMinHeight(short index);
        void set_SectionMinHeight(short index, string px);
        string get_SectionFormat(short index);
        void set_SectionFormat(short index, string px);
        string get_SectionLineHeight(short index);
        void set_SectionLineHeight(short index, string px);
        string get_SectionFont(short index);
        void set_SectionFont(short index, string px);
        string get_StoredProcParam(short index);
        void set_StoredProcParam(short index, string px);
        string get_GraphType(short index);
        void set_GraphType(short index, string px);
        string get_GraphData(short index);
        void set_GraphData(short index, string px);
        string get_GraphText(short index);
        void set_GraphText(short index, string px);
        string get_GraphOptions(short index);
        void set_GraphOptions(short index, string px);
        string get_ParameterFields(short index);
        void set_ParameterFields(short index, string px);
        string get_LogonInfo(short index);
        void set_LogonInfo(short index, string px);
        void AboutBox();
        short PrintReport();
        void PageFirst();
        void PageNext();
        void PageLast();
        void PagePrevious();
        short PageCount();
        void PageShow(short p);
        void PageZoom(short z);
        void PageZoomNext();
        void PrinterSelect();
        string FetchSelectionFormula();
        void ReplaceSelectionFormula(string s);
        short RetrieveDataFiles();
        short RetrieveLogonInfo();
        void RetrieveSQLQuery();
        short RetrieveStoredProcParams();
        short LogOnServer(string dll, string server, string database, string userid, string password);
        void LogOffServer(short id, bool all);
        short GetNSubreports();
        string GetNthSubreportName(short n);
        void Reset();
        void SpecifyDataSourceField(short n, string name, short width);
        void SetTablePrivateData(short tableIndex, int dataTag, object data);
    }

    /// <summary>The control's event source interface, which the multicaster implements.</summary>
    public interface CrystalReportEvents
    {
    }

    /// <summary>The data cursor that the control reads bound data from.</summary>
    public interface IRowCursor
    {
    }

    /// <summary>Where PrintReport sends the report; the example's value is a window.</summary>
    public enum DestinationConstants
    {
        /// <summary>
        /// This stub has only the window destination; the control's type library also lists others,
        /// such as printer and file.
        /// </summary>
        ToWindow = 0,
    }

    /// <summary>
    /// This enum and the four below are empty in this stub, unlike the control's type library,
    /// which gives them named values.
    /// </summary>
    public enum PrintFileTypeConstants
    {
    }

    public enum WindowBorderStyleConstants
    {
    }

    public enum ReportSourceConstants
    {
    }

    public enum PrinterCollationConstants
    {
    }

    public enum WindowStateConstants
    {
    }
}
