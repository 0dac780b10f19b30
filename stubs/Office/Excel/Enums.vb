' Stand-in for the Excel interop enums: the members the code names. The code also passes 1 for
' SearchOrder and SearchDirection meaning by rows and forwards, hence xlByRows = 1 and xlNext = 1.
Namespace Microsoft.Office.Interop.Excel

    Public Enum Constants
        xlAutomatic = -4105
        xlCenter = -4108
        xlContext = -5002
    End Enum

    Public Enum XlFindLookIn
        xlFormulas = -4123
    End Enum

    Public Enum XlLookAt
        xlWhole = 1
        xlPart = 2
    End Enum

    Public Enum XlSearchOrder
        xlByRows = 1
    End Enum

    Public Enum XlSearchDirection
        xlNext = 1
    End Enum

    Public Enum XlOrder
        xlDownThenOver = 1
    End Enum

    Public Enum XlPageOrientation
        xlPortrait = 1
    End Enum

    Public Enum XlPaperSize
        xlPaperA4 = 9
    End Enum

    Public Enum XlPrintLocation
        xlPrintNoComments = -4142
    End Enum

    Public Enum XlSaveAsAccessMode
        xlNoChange = 1
    End Enum

End Namespace
