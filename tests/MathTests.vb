Imports Math_Project

Public Class MathTests
    Inherits FormTest

    Private ReadOnly _form As MathForm = Open(Of MathForm)()

    ''' <summary>
    ''' Reads Num1Label or Num2Label as a whole number.
    ''' </summary>
    Private Function Number(index As Integer) As Integer
        Return CInt(Find(Of Label)(_form, "Num" & index & "Label").Text)
    End Function

    Private Function Image(name As String) As Drawing.Image
        Return Find(Of PictureBox)(_form, name & "PictureBox").Image
    End Function

    Private Sub Click(name As String)
        Find(Of RadioButton)(_form, name & "RadioButton").PerformClick()
    End Sub

    ''' <summary>
    ''' Types the entry, clicks Check Answer, and answers that click's dialogs with replies in
    ''' order.
    ''' </summary>
    Private Function Check(entry As String, ParamArray replies() As String) As List(Of String)
        Find(Of TextBox)(_form, "AnswerTextBox").Text = entry
        Return Answer(AddressOf Find(Of Button)(_form, "CheckAnswerButton").PerformClick, replies)
    End Function

    ''' <summary>
    ''' The numbers are random, so 50 clicks sample the draws; after each click both numbers must
    ''' lie within low to high inclusive.
    ''' </summary>
    Private Sub AssertDraws(radio As String, low As Integer, high As Integer)
        For i = 1 To 50
            Click(radio)
            Assert.InRange(Number(1), low, high)
            Assert.InRange(Number(2), low, high)
        Next
    End Sub

    <Fact>
    Public Sub StartsWithAGradeOneProblem()
        Assert.InRange(Number(1), 1, 10)
        Assert.InRange(Number(2), 1, 10)
        ' Assert.Same checks that the operator box holds the very Image object of the Plus box,
        ' not merely an equal picture.
        Assert.Same(Image("Plus"), Image("Operator"))
    End Sub

    <Fact>
    Public Sub GradeChoosesTheRangeOfNumbers()
        ' Grade 2 draws from 10 to 99; switching back to grade 1 returns to 1 to 10.
        AssertDraws("Grade2", 10, 99)
        AssertDraws("Grade1", 1, 10)
    End Sub

    <Fact>
    Public Sub OperationChoosesTheImageAndSubtractionNeverGoesNegative()
        ' Each subtraction draw must put the larger number first, so a pair such as 3 and 7 would
        ' fail.
        For i = 1 To 50
            Click("Subtraction")
            Assert.True(Number(1) >= Number(2))
        Next
        Assert.Same(Image("Minus"), Image("Operator"))

        Click("Addition")
        Assert.Same(Image("Plus"), Image("Operator"))
    End Sub

    <Fact>
    Public Sub RightAnswerCountsAndDrawsANewProblem()
        ' The right sum brings no dialog, shows the happy face and empties the box.
        Assert.Empty(Check(CStr(Number(1) + Number(2))))
        Assert.Same(Image("Happy"), Image("Answer"))
        Assert.Equal("", Find(Of TextBox)(_form, "AnswerTextBox").Text)

        Click("Subtraction")
        ' The labels are forced to 7 and 7, so the answer is 0; the empty entry then counts as the
        ' second right answer with no dialog.
        Find(Of Label)(_form, "Num1Label").Text = "7"
        Find(Of Label)(_form, "Num2Label").Text = "7"
        Assert.Empty(Check(""))
        Assert.Equal("2", Find(Of Label)(_form, "CorrectLabel").Text)
        Assert.Equal("0", Find(Of Label)(_form, "IncorrectLabel").Text)
    End Sub

    <Fact>
    Public Sub WrongAnswerCountsAndKeepsTheProblem()
        ' The problem is saved as a tuple to compare after the wrong answer.
        Dim problem = (Number(1), Number(2))
        ' The sum plus one is always wrong; its message is closed with OK.
        Assert.Equal({"Try again!"}, Check(CStr(Number(1) + Number(2) + 1), "OK"))
        Dim box = Find(Of TextBox)(_form, "AnswerTextBox")
        Assert.Same(Image("Neutral"), Image("Answer"))
        Assert.Equal(problem, (Number(1), Number(2)))
        ' The whole entry is selected so that typing replaces it.
        Assert.Equal(box.Text.Length, box.SelectionLength)
        Assert.Equal("1", Find(Of Label)(_form, "IncorrectLabel").Text)
        Assert.Equal("0", Find(Of Label)(_form, "CorrectLabel").Text)
    End Sub

    <Fact>
    Public Sub SummaryShowsAndHidesTheCounts()
        Dim summary = Find(Of CheckBox)(_form, "SummaryCheckBox")
        ' The check box is clicked by raising OnClick; the first click shows the summary group and
        ' the second hides it.
        Raise(summary, "OnClick")
        Assert.True(Find(Of GroupBox)(_form, "SummaryGroupBox").Visible)
        Raise(summary, "OnClick")
        Assert.False(Find(Of GroupBox)(_form, "SummaryGroupBox").Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Find(Of Button)(_form, "ExitButton").PerformClick()
        Assert.True(_form.IsDisposed)
    End Sub

End Class
