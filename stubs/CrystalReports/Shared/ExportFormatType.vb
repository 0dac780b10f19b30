' Stand-in for CrystalDecisions.Shared.ExportFormatType: the export formats the code asks for.
Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat = 5
    End Enum

End Namespace
