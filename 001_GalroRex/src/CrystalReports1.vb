''' <summary>
''' Ties a Crystal Reports document class to the embedded report rptVendorPaymentDetail3.rpt and
''' exposes its first five sections by position. It also adds a cache-aware component that builds
''' that report on demand. The report class answers ResourceName, FullResourceName and NewGenerator
''' with constants, and each setter discards the value it is given. CachedrptVendorPaymentDetail3
''' implements ICachedReport: the caching layer reads whether caching is allowed, for how long and
''' under what key, then calls CreateReport for a fresh rptVendorPaymentDetail. The only link
''' between the two classes is the component's Site, which CreateReport copies onto the new report.
''' </summary>
Public Class rptVendorPaymentDetail
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The short name has no namespace prefix, unlike FullResourceName, yet both point at
            ' the same .rpt file, so a rename must update both strings.
            Return "rptVendorPaymentDetail3.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' This is always True because the setter drops any assignment, so callers cannot
            ' switch it off at run time.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' do nothing
        End Set
    End Property


    ''' <summary>
    ''' Must match the embedded report resource name, including the GalroRex prefix. Renaming the
    ''' .rpt file or the namespace means changing this string too.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalroRex.rptVendorPaymentDetail3.rpt"
        End Get
        Set(ByVal value As String)
            ' do nothing
        End Set
    End Property


#Region "Report Sections"

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section1() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are looked up by position, not by name, so reordering sections in the
            ' report designer changes what Section1 through Section5 return.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section3() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
        Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section4() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section5() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections(4) is the fifth section, so this getter needs a report definition with at
            ' least five sections or the index lookup fails.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

#End Region

End Class


<Global.System.Drawing.ToolboxBitmapAttribute(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptVendorPaymentDetail3
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    ''' <summary>
    ''' This is always True and the setter ignores its input, so the caching layer is always told it
    ''' may cache this report.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    ''' <summary>
    ''' This is always False, so this component never asks the cache to share database logon
    ''' information.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' This uses the library's default timeout constant, and any TimeSpan assigned through
            ' the setter is discarded.
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As Global.System.TimeSpan)
        End Set
    End Property


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new report object rather than reusing an earlier one.
        Dim rpt As rptVendorPaymentDetail = New rptVendorPaymentDetail()
        ' Copying Site places the new report in the same container as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so this class adds no request-specific cache key
        ' of its own.
        Dim key As String = Nothing
        Return key
    End Function

End Class
