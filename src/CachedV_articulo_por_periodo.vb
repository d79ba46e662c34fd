''' <summary>
''' Exposes the V_articulo_por_periodo report to Crystal Reports caching through ICachedReport. A
''' new report object is created on every CreateReport call. The caching properties report fixed
''' values and discard anything assigned, so changing the behaviour requires overriding them.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedV_articulo_por_periodo
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

#Region " Constructors "

    Public Sub New()

    End Sub

#End Region

#Region " Methods "

    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport

        Dim rpt As New V_articulo_por_periodo
        ' Hands the report this component's Site, so both live in the same container; an unsited
        ' component gives the report a Nothing Site.
        rpt.Site = Me.Site
        CreateReport = rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As System.String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        ' The request argument is unused, and Nothing comes back for every call.
        Dim key As String = Nothing
        GetCustomizedCacheKey = key

    End Function

#End Region

#Region " Properties "

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Stays True whatever is assigned.
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at False; the setter does nothing.
            Return False
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
            'Do nothing
        End Set
    End Property

#End Region

End Class
