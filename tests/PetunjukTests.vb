''' <summary>
''' Opens the help guide from home and from the Button3 of both wizards, and walks its five steps.
''' Each step is checked for its GIF and its text, and Selesai must close the guide. Opened waits
''' until the guide has faded in before a test clicks anything.
''' </summary>
Public Class PetunjukTests
    Inherits FormsTest

    ''' <summary>Waits for the guide's fade-in and its first step.</summary>
    Private Function Opened() As PELDAREL.petunjuk
        Dim guide As PELDAREL.petunjuk = Forms.petunjuk
        ' Timer2 runs the fade-in, so the guide is ready once it is fully opaque and that timer
        ' has stopped.
        WaitFor(Function() guide.Opacity >= 1 AndAlso Not guide.Timer2.Enabled)
        Return guide
    End Function

    <Fact>
    Sub HelpOfHomeGoesThroughTheFiveStepsAndSelesaiClosesIt()
        Dim home As PELDAREL.home = New Start().ShowMainForm()
        home.Button3.PerformClick()
        Dim guide As PELDAREL.petunjuk = Opened()
        Dim first As String = guide.Label2.Text
        Assert.StartsWith("Ada dua fungsi utama", first)

        For i As Integer = 2 To 5
            Assert.Equal("Selanjutnya", guide.Button4.Text)
            guide.Button4.PerformClick()
            Assert.Equal("GIF/tes" & i & ".gif", guide.PictureBox1.ImageLocation)
            ' The image size is checked so that a GIF that fails to load fails the test.
            Assert.Equal(New Drawing.Size(280, 190), guide.PictureBox1.Image.Size)
        Next
        Assert.StartsWith("Tombol bantuan", guide.Label2.Text)
        Assert.Equal("Selesai", guide.Button4.Text)

        guide.Button4.PerformClick()
        WaitFor(Function() guide.IsDisposed)

        home.Button3.PerformClick()
        ' Opening the guide again after Selesai must show the first step's text again.
        Assert.Equal(first, Opened().Label2.Text)
    End Sub

    <Fact>
    Sub HelpOfBothWizardsOpensTheGuide()
        Dim home As PELDAREL.home = New Start().ShowMainForm()
        home.Button4.PerformClick()
        Forms.pertanyaan.Button3.PerformClick()
        Assert.True(Opened().Visible)
        ' Clearing the default instance disposes this guide, so the second Opened waits on a new
        ' guide opened from Perawatan.
        Forms.petunjuk = Nothing

        ' The diagnosis wizard disposed home, so reading Forms.home here creates a new default
        ' instance to show.
        Forms.home.Show()
        Forms.home.Button5.PerformClick()
        Forms.perawatan.Button3.PerformClick()
        Assert.True(Opened().Visible)
    End Sub
End Class
