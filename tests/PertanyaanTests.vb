''' <summary>
''' Drives the diagnosis wizard opened by home's Mulai. A checked radio answer and Button4 move to
''' the next state, Button5 goes back along the path taken, and a solution state turns Button4 into
''' Selesai. The tests check each state's label and picture, that home returns at either end, that
''' Mulai after Selesai starts over, and that Button1 fades the window out. One test rewrites the
''' XML data file and restores it in Finally, which works only because the assembly attribute keeps
''' tests from running in parallel.
''' </summary>
Public Class PertanyaanTests
    Inherits FormsTest

    ''' <summary>Starts the program and opens the diagnosis with home's Mulai, up to its first question.</summary>
    Private Function Mulai() As PELDAREL.pertanyaan
        Dim home As PELDAREL.home = New Start().ShowMainForm()
        home.Button4.PerformClick()
        Dim wizard As PELDAREL.pertanyaan = Forms.pertanyaan
        WaitFor(Function() wizard.Label1.Visible AndAlso home.IsDisposed)
        Return wizard
    End Function

    ''' <summary>
    ''' The radio button is checked first because Button4 stays disabled until an answer is chosen,
    ''' and PerformClick does nothing on a disabled button.
    ''' </summary>
    Private Sub Answer(ByVal wizard As PELDAREL.pertanyaan, ByVal choice As RadioButton)
        choice.Checked = True
        wizard.Button4.PerformClick()
    End Sub

    <Fact>
    Sub MulaiAnswersToASolutionAndSelesaiShowsHome()
        Dim wizard As PELDAREL.pertanyaan = Mulai()
        Assert.Equal("Daya Listrik", wizard.Label1.Text)
        Assert.True(wizard.pic1.Visible)

        ' Two RadioButton1 answers lead from Daya Listrik through Bunyi Beep to the Periksa RAM
        ' solution.
        Answer(wizard, wizard.RadioButton1)
        Assert.Equal("Bunyi Beep", wizard.Label1.Text)
        Answer(wizard, wizard.RadioButton1)

        ' State 4 is a solution, and its picture is pic6.
        Assert.Equal("Solusi: Periksa RAM", wizard.Label1.Text)
        Assert.True(wizard.pic6.Visible)
        Assert.False(wizard.pic4.Visible)
        Assert.False(wizard.RadioButton1.Visible)
        Assert.False(wizard.RadioButton2.Visible)
        Assert.False(wizard.Button5.Visible)
        Assert.Equal("Selesai", wizard.Button4.Text)

        wizard.Button4.PerformClick()
        Assert.True(Forms.home.Visible)
    End Sub

    <Fact>
    Sub SelanjutnyaWaitsForAnAnswerAndTidakFollowsItsOwnBranch()
        Dim wizard As PELDAREL.pertanyaan = Mulai()
        ' A new question opens with no answer checked, so Selanjutnya starts disabled until either
        ' radio button is checked.
        Assert.False(wizard.Button4.Enabled)

        wizard.RadioButton2.Checked = True
        Assert.True(wizard.Button4.Enabled)
        wizard.Button4.PerformClick()

        Assert.Equal("Kabel Power", wizard.Label1.Text)
        Assert.True(wizard.pic3.Visible)
        Assert.False(wizard.pic1.Visible)
        ' Reaching the next question clears the answer, so Button4 is disabled again.
        Assert.False(wizard.Button4.Enabled)
    End Sub

    <Fact>
    Sub KembaliFollowsBackAndFromTheFirstQuestionShowsHome()
        Dim wizard As PELDAREL.pertanyaan = Mulai()
        Answer(wizard, wizard.RadioButton2)

        ' Kembali follows the path back from Kabel Power to the first question and swaps pic3 for
        ' pic1.
        wizard.Button5.PerformClick()
        Assert.Equal("Daya Listrik", wizard.Label1.Text)
        Assert.True(wizard.pic1.Visible)
        Assert.False(wizard.pic3.Visible)

        wizard.Button5.PerformClick()
        Assert.True(Forms.home.Visible)
    End Sub

    <Fact>
    Sub AnAnswerHiddenAtAOneAnswerStepShowsAgainAtATwoAnswerStep()
        ' The data is given a step with one answer: state 3 offers only Tidak, which leads to state 2.
        Dim file As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db_solusi.xml")
        ' The file's text is kept so that Finally restores it exactly even when an assertion
        ' fails.
        Dim original As String = IO.File.ReadAllText(file)
        Dim database As New DataSet()
        database.ReadXml(file)
        Dim row As DataRow = database.Tables("solusi").Select("state = 3")(0)
        row("iya") = "kosong"
        row("next_tidak") = 2
        ' WriteSchema puts the schema in the file, so the columns keep their types when the data
        ' is read back.
        database.WriteXml(file, XmlWriteMode.WriteSchema)
        Try
            Dim wizard As PELDAREL.pertanyaan = Mulai()
            Answer(wizard, wizard.RadioButton2)
            ' Tidak from Daya Listrik reaches state 3, which now has one answer, so RadioButton1
            ' is hidden.
            Assert.False(wizard.RadioButton1.Visible)

            wizard.Button5.PerformClick()
            Assert.Equal("Daya Listrik", wizard.Label1.Text)
            ' Going back must show and enable RadioButton1 again rather than leave it hidden from
            ' the one-answer step.
            Assert.True(wizard.RadioButton1.Visible AndAlso wizard.RadioButton1.Enabled)

            ' Two Tidak answers go from Daya Listrik to state 3 and then, by the edited
            ' next_tidak, to state 2, Bunyi Beep, a step with two answers.
            Answer(wizard, wizard.RadioButton2)
            Answer(wizard, wizard.RadioButton2)
            Assert.Equal("Bunyi Beep", wizard.Label1.Text)
            Assert.True(wizard.RadioButton1.Visible AndAlso wizard.RadioButton1.Enabled)
        Finally
            IO.File.WriteAllText(file, original)
        End Try
    End Sub

    <Fact>
    Sub MulaiAfterSelesaiOpensAFreshWizardAtTheFirstQuestion()
        Dim first As PELDAREL.pertanyaan = Mulai()
        Answer(first, first.RadioButton2)
        Answer(first, first.RadioButton2)
        first.Button4.PerformClick()

        Forms.home.Button4.PerformClick()
        Dim second As PELDAREL.pertanyaan = Forms.pertanyaan
        WaitFor(Function() second.Label1.Visible)

        ' Keeping a reference to the first wizard shows that Mulai disposed the old window rather
        ' than reset it.
        Assert.True(first.IsDisposed)
        Assert.Equal("Daya Listrik", second.Label1.Text)
        Assert.True(second.RadioButton1.Visible)
        Assert.Equal("Selanjutnya", second.Button4.Text)
    End Sub

    <Fact>
    Sub Button1FadesTheWindowOutAndClosesIt()
        Dim wizard As PELDAREL.pertanyaan = Mulai()

        wizard.Button1.PerformClick()
        ' Button1 only starts the fade, so the wizard is still alive right after the click and is
        ' disposed once its timer has run.
        Assert.False(wizard.IsDisposed)
        WaitFor(Function() wizard.IsDisposed)
    End Sub
End Class
