Namespace PRIRENIA.Pdf.SplitMerge
Public Class ProjectPart
    ' The picked page numbers; Nothing takes the whole document.
    Public Pages As Integer()
    ' The document's page count.
    Public MaxPage As Integer

End Class
End Namespace
