' Plain stand-in for the Crystal Reports shared types (CrystalDecisions.Shared), used for runs on this machine
Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        ReadOnly Property ParameterFieldName As String
    End Interface

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
