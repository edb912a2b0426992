''' <summary>
''' Runs the application's forms on the test thread and uses 100 ms WinForms timers, whose ticks
''' fire inside the blocking message loops, to inspect and close forms. The first test starts the
''' app through MyProject.Application.Run and reads the ProjectForm it finds in OpenForms. The
''' second shows ProjectForm, clicks Button3, and steps through the Infiel dialog and the Error
''' boxes it raises.
''' </summary>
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
                                           ' Menu membership is read while the form is still open,
                                           ' before Close disposes it.
                                           onMenu = opened.Menu.MenuItems.Contains(opened.MenuItem5)
                                           form.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' Run blocks on this thread's message loop, so the tick handler fills the locals and the
        ' asserts read them only after Run returns.
        Global.BraveNix.My.MyProject.Application.Run(New String() {})

        Assert.NotNull(opened)
        Assert.Equal("BraveNix", opened.Text)
        Assert.True(onMenu)
        Assert.Equal("Register", opened.MenuItem5.Text)
        Assert.Equal("Register now", opened.Button3.Text)
    End Sub

    <Fact>
    Public Sub RegisterOpensInfielWhichTurnsDownShortAndWrongCodes()
        Dim main As ProjectForm = Global.BraveNix.My.MyProject.Forms.ProjectForm
        Dim codes As String() = {"1234", "1234-5678-9012-3456"}
        Dim errorBoxes As Integer = 0
        Dim infielOpened As Boolean = False
        Dim ticks As Integer = 0
        Dim clicked As Boolean = False
        Dim timer As New Timer With {.Interval = 100}
        ' A modal box blocks this thread and its ticks, so each tick posts its click and takes the next step in the box that is open.
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   ' OpenForms keeps opening order, so its last entry is the box
                                   ' in front.
                                   Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   ' After 100 ticks, about ten seconds, whatever is on top is
                                   ' closed so the test cannot hang.
                                   If ticks > 100 Then
                                       top.Close()
                                   ElseIf TypeOf top Is Infiel AndAlso Not clicked Then
                                       infielOpened = True
                                       Dim dialog As Infiel = top
                                       ' errorBoxes also indexes codes: "1234" gives one Error
                                       ' box, the long code gives a second, and at 2 the dialog is
                                       ' closed.
                                       If errorBoxes = codes.Length Then
                                           timer.Stop()
                                           dialog.Close()
                                       Else
                                           dialog.TextBox1.Text = codes(errorBoxes)
                                           ' This flag stays set until an Error box is seen, so
                                           ' later ticks do not enter a code twice.
                                           clicked = True
                                           dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.Button2.PerformClick))
                                       End If
                                   ElseIf top.Text = "Error" Then
                                       errorBoxes += 1
                                       clicked = False
                                       top.Close()
                                   End If
                               End Sub
        main.Show()
        timer.Start()
        ' This call reaches ShowDialog and blocks until the timer closes Infiel.
        main.Button3.PerformClick()

        Assert.True(infielOpened)
        Assert.Equal(2, errorBoxes)
        Assert.True(main.MenuItem5.Visible)
        Assert.True(main.Button3.Visible)
        main.Close()
    End Sub

End Class
