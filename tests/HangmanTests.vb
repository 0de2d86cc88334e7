Imports Hangman_Project

Public Class HangmanTests
    Inherits FormTest

    ''' <summary>
    ''' In Visual Basic this initializer runs after FormTest's constructor, so the form opens inside
    ''' the temporary folder; with no replies, any start-up dialog is closed.
    ''' </summary>
    Private ReadOnly _form As HangmanForm = Open(Of HangmanForm)()

    ''' <summary>
    ''' Items of the first top-level menu: the tests use index 0 to start a new game and index 2 to
    ''' exit.
    ''' </summary>
    Private Function Menu(index As Integer) As MenuItem
        Return _form.Menu.MenuItems(0).MenuItems(index)
    End Function

    Private Function Text(name As String) As String
        Return Find(Of Label)(_form, name).Text
    End Function

    ''' <summary>
    ''' Labels have no PerformClick, so OnClick is raised on each letter's label in turn, and the
    ''' dialogs from every letter are joined into one list.
    ''' </summary>
    Private Function Guess(letters As String) As List(Of String)
        Dim shown As New List(Of String)
        For Each letter In letters
            shown.AddRange(Answer(Sub() Raise(Find(Of Label)(_form, letter & "Label"), "OnClick")))
        Next
        Return shown
    End Function

    <Fact>
    Public Sub NewGameTakesOnlyAFiveLetterWord()
        ' The input box offers "" and gets "pear"; the four-letter word then brings a message,
        ' answered OK, and the word stays hidden.
        Assert.Equal({"", "Please enter a 5-letter word"}, Answer(AddressOf Menu(0).PerformClick, "=pear", "OK"))
        Assert.False(Find(Of Label)(_form, "WordLabel").Visible)

        Answer(AddressOf Menu(0).PerformClick, "=apple")
        Assert.Equal("-----", Text("WordLabel"))
        Assert.Equal("0", Text("IncorrectGuessLabel"))
        Assert.True(Find(Of Label)(_form, "ZLabel").Visible)

        ' The rejected word leaves the apple game running, and the lowercase "apple" still matches
        ' the P label.
        Answer(AddressOf Menu(0).PerformClick, "=pear", "OK")
        Assert.Empty(Guess("P"))
        Assert.Equal("-PP--", Text("WordLabel"))
    End Sub

    <Fact>
    Public Sub RightLettersFillTheWord()
        Answer(AddressOf Menu(0).PerformClick, "=APPLE")
        Assert.Empty(Guess("P"))
        Assert.Equal("-PP--", Text("WordLabel"))
        ' A guessed letter's label is hidden.
        Assert.False(Find(Of Label)(_form, "PLabel").Visible)

        Assert.Empty(Guess("AL"))
        ' The guess that completes the word brings the message.
        Assert.Equal({"Great guessing!"}, Guess("E"))
        Assert.Equal("APPLE", Text("WordLabel"))
        Assert.Equal("0", Text("IncorrectGuessLabel"))

        ' Once the word is complete, wrong letters no longer count.
        Assert.Empty(Guess("ZXQ"))
        Assert.Equal("APPLE", Text("WordLabel"))
        Assert.Equal("0", Text("IncorrectGuessLabel"))
    End Sub

    <Fact>
    Public Sub ThirdWrongLetterEndsTheGame()
        Answer(AddressOf Menu(0).PerformClick, "=APPLE")
        Assert.Empty(Guess("ZX"))
        Assert.Equal("2", Text("IncorrectGuessLabel"))

        ' The third wrong letter reveals the word in a message and ends the game.
        Assert.Equal({"Sorry, the word is APPLE"}, Guess("Q"))
        Assert.Equal("Game Over", Text("WordLabel"))

        ' After the game ends, guesses bring no dialog and the count stays at 3.
        Assert.Empty(Guess("PY"))
        Assert.Equal("Game Over", Text("WordLabel"))
        Assert.Equal("3", Text("IncorrectGuessLabel"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Menu(2).PerformClick()
        Assert.True(_form.IsDisposed)
    End Sub

End Class
