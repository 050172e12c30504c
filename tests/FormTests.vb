' The forms are shared default instances (My.Forms), as in the program, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Exposes the protected OnCreateMainForm so the test can see which form the application starts
''' with.
''' </summary>
Friend Class StartedApplication
    Inherits TebakKata.My.MyApplication

    Friend Function CreateMainForm() As Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

Public Class Form2Tests

    <Fact>
    Public Sub MainFormIsForm2WithItsPicturesAndExitClosesIt()
        Dim main As Form = New StartedApplication().CreateMainForm()
        Dim form2 As TebakKata.Form2 = TebakKata.My.MyProject.Forms.Form2
        ' Same proves the start form is the shared default Form2 instance, not a separate copy.
        Assert.Same(form2, main)
        form2.Show()
        For Each picture As PictureBox In New PictureBox() {form2.PictureBox1, form2.PictureBox2, form2.PictureBox3, form2.PictureBox4, form2.PictureBox5, form2.PictureBox6, form2.PictureBox8, form2.PictureBox10}
            Assert.NotNull(picture.Image)
        Next
        ' Closing a modeless form that has been shown disposes it, so IsDisposed confirms that
        ' Button3 closed Form2.
        form2.Button3.PerformClick()
        Assert.True(form2.IsDisposed)
    End Sub

    <Fact>
    Public Sub HomeOpensForm1AndItsButtonBringsForm2Back()
        Dim forms As TebakKata.My.MyProject.MyForms = TebakKata.My.MyProject.Forms
        forms.Form2.Show()
        forms.Form2.Button2.PerformClick()
        Assert.True(forms.Form1.Visible)
        Assert.False(forms.Form2.Visible)
        forms.Form1.Button1.PerformClick()
        Assert.True(forms.Form2.Visible)
        Assert.False(forms.Form1.Visible)
    End Sub
End Class

Public Class frmMainTests

    Private ReadOnly forms As TebakKata.My.MyProject.MyForms = TebakKata.My.MyProject.Forms

    ' Starts a new game from Form2 and returns the word behind the scrambled one.
    Private Function StartNewGame() As String
        ' Clearing the default instance makes the next access create a new frmMain, so its Load
        ' runs again with a zero score and a fresh word.
        forms.frmMain = Nothing
        forms.Form2.Show()
        forms.Form2.Button1.PerformClick()
        ' Label1 shows only the scrambled letters, so the answer is recovered from them.
        Return AnswerFor(forms.frmMain.Label1.Text)
    End Function

    ' The fruit name under Form2's pictures that has the same letters.
    Private Function AnswerFor(ByVal scrambled As String) As String
        ' Sorted letters form an anagram key: "cba" and "bac" both become "abc". Single throws if
        ' no fruit name, or more than one, shares the scramble's key.
        Dim letters As Func(Of String, String) = Function(s) String.Concat(s.OrderBy(Function(c) c))
        Dim fruitLabels As Label() = {forms.Form2.Label1, forms.Form2.Label2, forms.Form2.Label3, forms.Form2.Label4, forms.Form2.Label5, forms.Form2.Label6, forms.Form2.Label7, forms.Form2.Label8}
        Return fruitLabels.Select(Function(l) l.Text).Single(Function(name) letters(name) = letters(scrambled))
    End Function

    <Fact>
    Public Sub StartShowsTheScrambledWordAndBackReturnsToTheSameGame()
        StartNewGame()
        Dim game As TebakKata.frmMain = forms.frmMain
        Assert.True(game.Visible)
        Assert.False(forms.Form2.Visible)
        game.Button2.PerformClick()
        Assert.True(forms.Form2.Visible)
        Assert.False(game.Visible)
        ' Reopening from Form2 must reuse the same game instance, so its word and score survive
        ' the trip.
        forms.Form2.Button1.PerformClick()
        Assert.Same(game, forms.frmMain)
        Assert.True(game.Visible)
    End Sub

    <Fact>
    Public Sub RightGuessIgnoringCaseAndSpacesScoresAndMovesOn()
        Dim word As String = StartNewGame()
        Dim game As TebakKata.frmMain = forms.frmMain
        game.TextBox1.Text = "  " & word.ToUpper() & " "
        game.Button1.PerformClick()
        Assert.Equal("Skor: 1", game.Label2.Text)
        Assert.Equal("Benar!", game.Label3.Text)
        ' A right guess also moves on, and NextWord never repeats the previous word.
        Assert.NotEqual(word, AnswerFor(game.Label1.Text))
        Assert.Equal("", game.TextBox1.Text)
    End Sub

    ' Many rounds, so that a scramble equal to its word or a word asked twice in a row would show.
    <Fact>
    Public Sub WrongGuessKeepsTheScoreShowsTheWordAndMovesOnToAnotherScrambledWord()
        Dim word As String = StartNewGame()
        Dim game As TebakKata.frmMain = forms.frmMain
        For round As Integer = 1 To 200
            game.TextBox1.Text = "xyz"
            game.Button1.PerformClick()
            ' A wrong guess leaves the score unchanged, names the old word and clears the box.
            Assert.Equal("Skor: 0", game.Label2.Text)
            Assert.Contains(word, game.Label3.Text)
            Assert.Equal("", game.TextBox1.Text)
            Dim nextWord As String = AnswerFor(game.Label1.Text)
            Assert.NotEqual(word, nextWord)
            Assert.NotEqual(nextWord, game.Label1.Text)
            word = nextWord
        Next
    End Sub

    <Fact>
    Public Sub EmptyGuessOnlyAsksForAnAnswer()
        StartNewGame()
        Dim game As TebakKata.frmMain = forms.frmMain
        Dim scrambled As String = game.Label1.Text
        game.TextBox1.Text = "   "
        game.Button1.PerformClick()
        ' A blank guess returns before NextWord runs, so the scramble and the score stay the same
        ' and only Label3 changes.
        Assert.Equal(scrambled, game.Label1.Text)
        Assert.Equal("Skor: 0", game.Label2.Text)
        Assert.NotEqual("", game.Label3.Text)
    End Sub
End Class
