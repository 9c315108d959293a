Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedCuoReport1
    Inherits Component
    Implements ICachedReport

    Public Sub New() 
        MyBase.New()

    End Sub

    #Region " ICachedReport Methods "

    '''<summary>
    ''' Specifies if the report job can be cached
    '''</summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always True; the setter discards any value written to it.
            Return True
        End Get
        Set
        End Set
    End Property

    
    '''<summary>
    ''' Specifies if the database logon information is shared
    '''</summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, and assignments are ignored, so each cached report keeps its own
            ' database logon information.
            Return False
        End Get
        Set
        End Set
    End Property

    '''<summary>
    ''' The time before the report expires from the cache
    '''</summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Assignments are ignored, so every cached CuoReport1 expires after the library's
            ' default timeout.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    
    ' create an instance of the ReportDocument and returns it to the 
    ' caching service. The caching service will save this report in the cache
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a fresh report, which the caching service stores.
        Dim rptDoc As CuoReport1 = New CuoReport1()

        ' Hands the report this component's Site so both resolve services through the same
        ' container; an unsited component passes Nothing.
        rptDoc.Site = Site
        Return rptDoc
    End Function

    ' returns a customized key that will be used to access the report instance
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The default key will be used.
        Return Nothing
    End Function

    #End Region

End Class
