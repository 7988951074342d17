' Plain stand-in for the Crystal Reports runtime (a report renderer, not rebuilt): the export
' settings and parameter type that the project's report classes use.
Namespace CrystalDecisions.Shared

    Public Enum ExportDestinationType
        DiskFile
    End Enum

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    Public Class PdfRtfWordFormatOptions
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

    Public Interface IParameterField
        ReadOnly Property Name As String
        ReadOnly Property Value As Object
    End Interface

    Public Class RequestContext
    End Class

End Namespace
