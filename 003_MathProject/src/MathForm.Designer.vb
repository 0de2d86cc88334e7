Partial Class MathForm

#Region " Windows Form Designer generated code "

    Friend WithEvents OperatorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Num2Label As System.Windows.Forms.Label
    Friend WithEvents EqualPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ProblemGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Num1Label As System.Windows.Forms.Label
    Friend WithEvents OperationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AdditionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IdCorrectLabel As System.Windows.Forms.Label
    Friend WithEvents IdIncorrectLabel As System.Windows.Forms.Label
    Friend WithEvents CorrectLabel As System.Windows.Forms.Label
    Friend WithEvents IncorrectLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SummaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AnswerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PlusPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MinusPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CheckAnswerButton As System.Windows.Forms.Button
    Friend WithEvents HappyPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NeutralPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Grade2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GradeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Grade1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SubtractionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SummaryCheckBox As System.Windows.Forms.CheckBox

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Win Form Designer
    Private components As System.ComponentModel.Container

#End Region

End Class
