' Stand-in for the Crystal Reports runtime's CrystalDecisions.Shared: the types the report classes name.
Namespace Global.CrystalDecisions.Shared

    ''' <summary>
    ''' Named only for its toolbox bitmap; no export is done.
    ''' </summary>
    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' Passed to ICachedReport.GetCustomizedCacheKey; nothing here caches reports.
    ''' </summary>
    Public Class RequestContext
    End Class

    ''' <summary>
    ''' A report parameter (see Engine.ParameterFieldDefinition).
    ''' </summary>
    Public Interface IParameterField
    End Interface

End Namespace
