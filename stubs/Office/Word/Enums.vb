' Stand-in for the Word interop enums: the members the code names, and the replace modes Execute tells apart.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdWindowState
        wdWindowStateMaximize = 1
    End Enum

    Public Enum WdFindWrap
        wdFindContinue = 1
        wdFindAsk = 2
    End Enum

    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
    End Enum

    Public Enum WdReplace
        wdReplaceNone = 0
        wdReplaceOne = 1
        wdReplaceAll = 2
    End Enum

    Public Enum WdBookmarkSortBy
        wdSortByName = 0
    End Enum

    Public Enum WdGoToItem
        wdGoToBookmark = -1
    End Enum

End Namespace
