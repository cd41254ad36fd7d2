Public Class HomeTests
    Inherits FormsTest

    <Fact>
    Sub StartOpensHomeWithBothMulaiButtonsAndHelp()
        Dim main As Form = New Start().ShowMainForm()

        Assert.Same(Forms.home, main)
        Assert.True(Forms.home.Visible)
        Assert.Equal("Kerusakan Motherboard", Forms.home.Label1.Text)
        Assert.Equal("Mulai", Forms.home.Button4.Text)
        Assert.Equal("Perawatan", Forms.home.Label2.Text)
        Assert.Equal("Mulai", Forms.home.Button5.Text)
        Assert.True(Forms.home.Button3.Visible)
    End Sub

    ''' <summary>
    ''' Runs the program's own start and message loop. A timer on that loop clicks Mulai, then,
    ''' once the first question is on screen and home is disposed, closes the wizard, the last form.
    ''' </summary>
    <Fact>
    Sub ProgramRunsOnWhenTheWizardDisposesHomeAndEndsWithTheLastForm()
        Dim home As PELDAREL.home = Nothing
        Dim wizard As PELDAREL.pertanyaan = Nothing
        Dim closedByTimer As Boolean
        Dim ticks As Integer
        Dim driver As New Timer With {.Interval = 20}
        AddHandler driver.Tick,
            Sub()
                ticks += 1
                If home Is Nothing Then
                    home = Forms.home
                    home.Button4.PerformClick()
                    wizard = Forms.pertanyaan
                ElseIf home.IsDisposed AndAlso wizard.Label1.Visible OrElse ticks > 500 Then
                    driver.Stop()
                    closedByTimer = home.IsDisposed
                    wizard.Dispose()
                    home.Dispose()
                End If
            End Sub
        driver.Start()

        Call New Start().Run(New String() {})

        Assert.True(closedByTimer)
        Assert.Equal("Daya Listrik", wizard.Label1.Text)
    End Sub
End Class
