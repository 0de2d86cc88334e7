Imports System.ComponentModel

Partial Public Class MathForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' _correctCount counts right answers and _incorrectCount wrong ones, whatever the operation.
    ''' Both live only as long as the form.
    ''' </summary>
    Dim _correctCount, _incorrectCount As Integer

    ' Main Subroutine
    Public Shared Sub Main()
        Application.Run(New MathForm)
    End Sub

    Public Sub New()
        MyBase.New()

        ' This call is required by the Win Form Designer.
        'InitializeComponent is found in MathForm.Designer.VB file.
        InitializeComponent()

    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Close the application
        Me.Close()
    End Sub

    Private Sub GenerateAndDisplayNumbers()
        ' Procedure for generating random numbers - put these in the Num1Label and Num2Label
        Dim number1, number2 As Integer
        Dim generator As New Random

        ' Generate two random numbers
        If Grade1RadioButton.Checked = True Then
            ' Grade 1 numbers range 1-10
            number1 = generator.Next(1, 11)
            ' The upper bound of Next is exclusive, so 11 yields 1 to 10.
            number2 = generator.Next(1, 11)
        Else
            ' Grade 2 numbers range 10-99
            number1 = generator.Next(10, 100)
            ' Likewise 100 yields 10 to 99, always two digits.
            number2 = generator.Next(10, 100)
        End If

        ' For subtraction, the first number should be bigger
        If SubtractionRadioButton.Checked = True Then
            ' Swapping keeps a subtraction answer from going negative, e.g. 3 and 7 become 7 - 3 =
            ' 4. Equal numbers give 0.
            If number1 < number2 Then
                Dim temp As Integer
                temp = number1
                number1 = number2
                number2 = temp
            End If
        End If

        ' display the two numbers in the Num1Label and Num2Label
        Num1Label.Text = number1
        Num2Label.Text = number2
    End Sub

    Private Sub ProcessGradeRadioButtons(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grade2RadioButton.Click, Grade1RadioButton.Click
        ' Calling the procedure to generate new numbers for Grade1/Grade2 excercises
        GenerateAndDisplayNumbers()
    End Sub

    Private Sub ProcessOperationRadioButtons(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtractionRadioButton.Click, AdditionRadioButton.Click
        If sender Is AdditionRadioButton Then
            OperatorPictureBox.Image = PlusPictureBox.Image
        Else
            ' Any sender other than AdditionRadioButton gets the minus image.
            OperatorPictureBox.Image = MinusPictureBox.Image
        End If
        'Calling the procedure to generate new numbers for addition/subtraction excercises
        GenerateAndDisplayNumbers()
    End Sub

    Private Sub MathForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A problem is drawn before the first check, so the labels never hold their initial text
        ' when read.
        GenerateAndDisplayNumbers() 'Calling the procedure to generate new numbers for all excercises
    End Sub

    ''' <summary>
    ''' A right answer draws a new problem, while a wrong one keeps the same problem for another
    ''' try.
    ''' </summary>
    Private Sub CheckAnswerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAnswerButton.Click
        ' Variables start with the value 0
        Dim number1 As Integer
        Dim number2 As Integer
        Dim enteredAnswer As Double
        Dim correctAnswer As Integer

        ' Convert the strings in label and textboxes into numbers
        number1 = Val(Num1Label.Text) 'extracting the 1st number from the Num1Label
        ' The problem is read back from the labels, so the check always uses the numbers on
        ' screen.
        number2 = Val(Num2Label.Text) 'extracting the 2nd number from the Num2Label
        ' Val reads only the leading number, so "12abc" gives 12 and an empty box gives 0. A
        ' fractional entry is rounded to a whole number, and one too long for an Integer is
        ' just a wrong answer.
        enteredAnswer = Math.Round(Val(AnswerTextBox.Text)) 'extracting the entered answer from the AnswerTextBox

        ' Calculate the correct answer
        If AdditionRadioButton.Checked = True Then
            ' Addition
            correctAnswer = number1 + number2
        Else
            ' Subtraction
            correctAnswer = number1 - number2
        End If

        ' Compare the correct answer to the user's answer
        If enteredAnswer = correctAnswer Then
            ' if answer is correct
            ' Show the "Correct" image
            AnswerPictureBox.Image = HappyPictureBox.Image
            ' Increment the value of correct answers: add 1 to _correctCount
            _correctCount += 1
            ' Clear the AnswerTextBox
            AnswerTextBox.Text = ""
            ' Generate two new random numbers
            GenerateAndDisplayNumbers()
        Else
            ' if answer is incorrect
            ' Show the "Try Again!" image
            AnswerPictureBox.Image = NeutralPictureBox.Image
            ' Increment the value of incorrect answers: add 1 to _incorrectCount
            _incorrectCount += 1
            ' Show a MessageBox with a Try Again! message
            MessageBox.Show("Try again!", "Math Practice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Select All the text in the AnswerTextBox
            AnswerTextBox.SelectAll()
        End If

        ' To make things easier let's set the focus to the AnswerTextBox
        AnswerTextBox.Focus()

        ' Update the CorrectLabel and IncorrectLabel
        CorrectLabel.Text = _correctCount
        ' Both counts are refreshed after either branch.
        IncorrectLabel.Text = _incorrectCount
    End Sub

    Private Sub SummaryCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryCheckBox.Click
        If SummaryCheckBox.Checked = True Then
            SummaryGroupBox.Visible = True
        Else
            SummaryGroupBox.Visible = False
        End If
    End Sub

End Class
