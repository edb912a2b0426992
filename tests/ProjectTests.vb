Imports BraveNix.PRIRENIA.Pdf.SplitMerge

Public Class ProjectTests

    <Fact>
    Public Sub TotalPagesCountsWholePartsByMaxPageAndPickedPartsByTheirPages()
        Dim project As New Project("split")
        project.Parts.Add(New ProjectPart With {.MaxPage = 10})
        project.Parts.Add(New ProjectPart With {.MaxPage = 30, .Pages = New Integer() {2, 5}})
        ' The whole part counts its MaxPage, 10, and the picked part counts its two pages, not 30:
        ' 10 + 2 = 12.
        Assert.Equal(12, project.TotalPages)
    End Sub

End Class
