Imports BraveNix

Public Class ProjectFormTests

    <Fact>
    Public Sub StartOpensProjectFormWithItsRegisterEntries()
        Dim opened As ProjectForm = Nothing
        Dim onMenu As Boolean = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If TypeOf form Is ProjectForm Then
                                           timer.Stop()
                                           opened = form
                                           onMenu = opened.Menu.MenuItems.Contains(opened.MenuItem5)
                                           form.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Global.BraveNix.My.MyProject.Application.Run(New String() {})

        Assert.NotNull(opened)
        Assert.Equal("BraveNix", opened.Text)
        Assert.True(onMenu)
        Assert.Equal("Register", opened.MenuItem5.Text)
        Assert.Equal("Register now", opened.Button3.Text)
    End Sub

End Class
