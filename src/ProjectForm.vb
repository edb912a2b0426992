''' <summary>
''' Shows the Infiel dialog modally when MenuItem5 or Button3 is clicked.
''' </summary>
Public Class ProjectForm

    Private Sub Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click, Button3.Click
        Infiel.ShowDialog()
    End Sub

End Class
