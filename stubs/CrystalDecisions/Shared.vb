' Stand-in for CrystalDecisions.Shared and CrystalDecisions.ReportSource (Crystal Reports is Windows-only).
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        Property CurrentValue As Object
    End Interface

    ''' <summary>
    ''' Keeps one CurrentValue in this stub, unlike Crystal Reports, whose ParameterField keeps a
    ''' CurrentValues collection.
    ''' </summary>
    Friend Class ParameterField
        Implements IParameterField
        Public Property CurrentValue As Object Implements IParameterField.CurrentValue
    End Class

    Public Class ExportOptions
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Class RequestContext
    End Class

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
    End Interface

End Namespace
