' Runs a five-letter hangman game on a Windows form. The New menu item asks for a word and stores
' it uppercased in a form-level field. It then shows all controls and resets the dashed word and
' the miss count. Each letter label click reveals that letter's positions in the dashed display,
' or else adds a miss. The displayed word also holds the round state, since clicks are ignored
' once it has no dash.
Option Strict On
Option Explicit On

Public Class HangmanForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call


    End Sub

#Region "Main"

    <STAThread()> Public Shared Sub Main()
        Application.Run(New HangmanForm())
    End Sub

#End Region

#Region "Declarations"

    ''' <summary>
    ''' The secret word in uppercase, set only when the New menu input has exactly five characters.
    ''' </summary>
    Private mstrWord As String

#End Region

#Region "Subprocedures"

#Region "Event Handlers"

    Private Sub ProcessLetterLabels(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles SLabel.Click, BLabel.Click, JLabel.Click, OLabel.Click, CLabel.Click, _
                KLabel.Click, DLabel.Click, ELabel.Click, PLabel.Click, FLabel.Click, _
                HLabel.Click, GLabel.Click, QLabel.Click, ILabel.Click, RLabel.Click, _
                LLabel.Click, ALabel.Click, MLabel.Click, NLabel.Click, TLabel.Click, _
                ULabel.Click, VLabel.Click, WLabel.Click, XLabel.Click, YLabel.Click, ZLabel.Click

        Const intLastLetter As Integer = 5 - 1
        Const intMaxIncorrectGuesses As Integer = 3

        Dim lbl As Label
        Dim strGuess As String
        Dim strWord As String
        Dim i As Integer
        Dim blnIsGuessCorrect As Boolean

        ' With no dash left the word is solved or shows Game Over, so the round is over.
        If WordLabel.Text.IndexOf("-") = -1 Then Exit Sub

        lbl = CType(sender, Label)
        ' Hiding the clicked label keeps the same letter from being picked twice in a round.
        lbl.Visible = False

        strWord = WordLabel.Text
        ' Every position is checked, so a repeated letter shows in all its places; with LEVEL,
        ' clicking E turns ----- into -E-E-.
        For i = 0 To intLastLetter
            strGuess = mstrWord.Substring(i, 1)
            If strGuess = lbl.Text Then
                ' Mid sets the character at the 1-based position i + 1 in the local copy, written
                ' back after the loop.
                Mid(strWord, i + 1) = lbl.Text
                blnIsGuessCorrect = True
            End If
        Next i

        If blnIsGuessCorrect = True Then
            If strWord.IndexOf("-") > -1 Then
                WordLabel.Text = strWord
            Else
                WordLabel.Text = mstrWord
                MessageBox.Show("Great guessing!", "Hangman Game", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ' A miss count of "2" becomes 3, which equals intMaxIncorrectGuesses and ends the
            ' round.
            IncorrectGuessLabel.Text = CStr(Val(IncorrectGuessLabel.Text) + 1)
            If Val(IncorrectGuessLabel.Text) = intMaxIncorrectGuesses Then
                WordLabel.Text = "Game Over"
                MessageBox.Show("Sorry, the word is " & mstrWord, "Hangman Game", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    Private Sub FileExitMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FileExitMenuItem.Click

        Me.Close()

    End Sub

    Private Sub FileNewMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FileNewMenuItem.Click
        Const intWordLength As Integer = 5

        Dim ctl As Control
        Dim strWord As String

        ' The letter labels hold uppercase text and the comparison is case-sensitive, so the word
        ' is uppercased. It replaces the word of the round under way only when it is valid.
        strWord = UCase(InputBox("Enter a 5-letter word", "Hangman Game"))

        If strWord.Length = intWordLength Then
            mstrWord = strWord
            ' Shows the letter labels hidden in the previous round again, along with the other
            ' controls.
            For Each ctl In Me.Controls
                ctl.Visible = True
            Next ctl
            WordLabel.Text = "-----"
            IncorrectGuessLabel.Text = CStr(0)
        Else
            MessageBox.Show("Please enter a 5-letter word", "Hangman Game", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region

#End Region

End Class
