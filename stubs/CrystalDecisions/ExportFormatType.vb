' Stand-in for Crystal Reports' export formats.
Namespace [Shared]
    Public Enum ExportFormatType
        Excel
        WordForWindows
        PortableDocFormat
        HTML40
    End Enum
End Namespace
