''' <summary>
''' Ties a Crystal Reports document class to the embedded report rptVendors.rpt and gives positional
''' access to its first five sections. It also adds a component that hands that report to the
''' Crystal caching layer. The report class returns fixed strings for ResourceName and
''' FullResourceName and True for NewGenerator, and it ignores attempts to set any of them.
''' CachedrptVendors implements ICachedReport: the caching layer reads its fixed answers on
''' cacheability, logon sharing and timeout, then calls CreateReport for a new rptVendors carrying
''' this component's Site. The classes share no state other than that Site.
''' </summary>
Public Class rptVendors
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' This is the bare file name, and FullResourceName adds the GalroRex prefix to it, so
            ' both strings change together when the .rpt is renamed.
            Return "rptVendors.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' The setter discards its value, so this getter returns True however the property is
            ' assigned.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' do nothing
        End Set
    End Property


    ''' <summary>
    ''' Must equal the embedded resource name, including the GalroRex prefix. Renaming
    ''' rptVendors.rpt or the namespace requires updating this string.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalroRex.rptVendors.rpt"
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
            ' Each section property indexes ReportDefinition.Sections by position, from 0 for
            ' Section1 up to 4 for Section5, so moving a section in the designer shifts what these
            ' properties return.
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

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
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
            ' Sections(4) is the fifth section, so this getter only works when the report
            ' definition holds five or more sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

#End Region

End Class


<Global.System.Drawing.ToolboxBitmapAttribute(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptVendors
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    ''' <summary>
    ''' This is always True whatever is assigned, so the caching layer may always cache this report.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' This is always False with an empty setter, so database logon information is never
            ' marked for sharing by this component.
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' This is the library's default timeout constant, and the empty setter keeps callers
            ' from changing it.
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As Global.System.TimeSpan)
        End Set
    End Property


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A new rptVendors is built on every call, so each caller receives its own report object.
        Dim rpt As rptVendors = New rptVendors()
        ' The report takes this component's Site, so it sits in the same container as the
        ' component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Every request gets Nothing back, so this class supplies no custom cache key of its own.
        Dim key As String = Nothing
        Return key
    End Function

End Class
