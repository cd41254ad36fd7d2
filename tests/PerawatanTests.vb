''' <summary>
''' Opens the Perawatan tips from home's Mulai and checks the label and picture of each tip as
''' Button4 moves forward and Button5 moves back. Leaving at either end, by Selesai after Sekian or
''' by Kembali from the first tip, brings home back. Every test starts from a new home, since the
''' base class disposes all open forms after each test.
''' </summary>
Public Class PerawatanTests
    Inherits FormsTest

    ''' <summary>Starts the program and opens the tips with the Mulai under Perawatan, up to the first tip.</summary>
    Private Function Mulai() As PELDAREL.perawatan
        Dim home As PELDAREL.home = New Start().ShowMainForm()
        home.Button5.PerformClick()
        Dim tips As PELDAREL.perawatan = Forms.perawatan
        ' The first tip appears through the forms' timers, and those run only while WaitFor pumps
        ' the message loop.
        WaitFor(Function() tips.Label1.Visible AndAlso home.IsDisposed)
        Return tips
    End Function

    <Fact>
    Sub MulaiGoesThroughTheTipsToSekianAndSelesaiShowsHome()
        Dim tips As PELDAREL.perawatan = Mulai()
        Assert.Equal("Bersihkan Debu", tips.Label1.Text)
        Assert.True(tips.pic1.Visible)

        ' The loop stops on the label, not on a count of clicks, so the test does not depend on
        ' how many tips come before Sekian.
        Do Until tips.Label1.Text = "Sekian"
            tips.Button4.PerformClick()
        Loop
        Assert.True(tips.pic5.Visible)
        Assert.Equal("Selesai", tips.Button4.Text)
        Assert.False(tips.Button5.Visible)

        tips.Button4.PerformClick()
        Assert.True(Forms.home.Visible)
    End Sub

    <Fact>
    Sub KembaliShowsThePreviousTipAndFromTheFirstShowsHome()
        Dim tips As PELDAREL.perawatan = Mulai()
        tips.Button4.PerformClick()
        Assert.Equal("Jaga Suhu", tips.Label1.Text)
        Assert.True(tips.pic2.Visible)

        tips.Button5.PerformClick()
        Assert.Equal("Bersihkan Debu", tips.Label1.Text)
        Assert.True(tips.pic1.Visible)
        Assert.False(tips.pic2.Visible)

        tips.Button5.PerformClick()
        Assert.True(Forms.home.Visible)
    End Sub
End Class
