' Stand-in for Crystal Reports (CrystalDecisions.*), the report engine and its viewer control (an
' outside library that can't be had here). No report layouts are read: a report keeps the DataSet
' handed to SetDataSource, and the viewer shows each table of it in a plain grid, one tab a table,
' so a person sees the rows the report would print. There is no printer here.
Namespace CrystalDecisions.[Shared]

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    ''' <summary>The layout's sections; a stand-in report has none.</summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ''' <summary>The data the report shows, as the caller filled it.</summary>
        Friend DataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    ''' <summary>Base of the report classes that name their embedded layout.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property FullResourceName As String
        Public Overridable Property NewGenerator As Boolean
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Panel

        ' Kept so that the designers' settings load; the stand-in shows every row with them.
        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Private mReportSource As Object

        ''' <summary>
        ''' The report to show. Each table of its data comes up in a read-only grid on a tab
        ''' named after the table.
        ''' </summary>
        Public Property ReportSource As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                For Each c As Control In Controls.Cast(Of Control)().ToList()
                    c.Dispose()
                Next
                Dim report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing OrElse report.DataSource Is Nothing Then Return

                Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
                For Each table As DataTable In report.DataSource.Tables
                    Dim page As New TabPage(table.TableName) With {.Name = table.TableName}
                    ' Its own BindingContext fills the rows at once, also while the form is hidden.
                    Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
                        .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                        .BindingContext = New BindingContext}
                    page.Controls.Add(grid)
                    tabs.TabPages.Add(page)
                    grid.DataSource = table
                Next
                Controls.Add(tabs)
            End Set
        End Property

        ''' <summary>There is no printer here: the report stays on screen and nothing is printed.</summary>
        Public Sub PrintReport()
        End Sub

    End Class

End Namespace
