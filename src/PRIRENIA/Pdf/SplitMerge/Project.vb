' Groups named ProjectPart entries and sums their page counts.
Namespace PRIRENIA.Pdf.SplitMerge
Public Class Project
    Public Name As String
    Public Parts As New ArrayList

    Public ReadOnly Property TotalPages() As Integer
        Get
            Dim total As Integer = 0
            For Each part As ProjectPart In Parts
                ' With Pages set to Nothing, a part adds its MaxPage, e.g. 10; otherwise it adds
                ' only the listed pages, e.g. 3 for a three-element array.
                If part.Pages Is Nothing Then
                    total += part.MaxPage
                Else
                    total += part.Pages.Length
                End If
            Next
            Return total
        End Get
    End Property

    Public Sub New(ByVal name As String)
        Me.Name = name
    End Sub

End Class
End Namespace
