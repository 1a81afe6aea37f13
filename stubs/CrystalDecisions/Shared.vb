' Stand-in for the Crystal Reports runtime (CrystalDecisions.Shared and CrystalDecisions.ReportSource):
' only the types that PUSKESMAS names.
Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        ReadOnly Property Name() As String
    End Interface

    Friend Class ParameterField
        Implements IParameterField

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String Implements IParameterField.Name
    End Class

    ''' <summary>
    ''' This stub's ExportOptions is empty, while the real class carries export format and
    ''' destination settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As Global.System.TimeSpan
        Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As Global.System.TimeSpan = Global.System.TimeSpan.FromHours(1)
    End Class

End Namespace
