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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MathForm))
        Me.PlusPictureBox = New System.Windows.Forms.PictureBox()
        Me.MinusPictureBox = New System.Windows.Forms.PictureBox()
        Me.HappyPictureBox = New System.Windows.Forms.PictureBox()
        Me.NeutralPictureBox = New System.Windows.Forms.PictureBox()
        Me.GradeGroupBox = New System.Windows.Forms.GroupBox()
        Me.Grade1RadioButton = New System.Windows.Forms.RadioButton()
        Me.Grade2RadioButton = New System.Windows.Forms.RadioButton()
        Me.OperationGroupBox = New System.Windows.Forms.GroupBox()
        Me.AdditionRadioButton = New System.Windows.Forms.RadioButton()
        Me.SubtractionRadioButton = New System.Windows.Forms.RadioButton()
        Me.ProblemGroupBox = New System.Windows.Forms.GroupBox()
        Me.Num1Label = New System.Windows.Forms.Label()
        Me.OperatorPictureBox = New System.Windows.Forms.PictureBox()
        Me.Num2Label = New System.Windows.Forms.Label()
        Me.EqualPictureBox = New System.Windows.Forms.PictureBox()
        Me.AnswerTextBox = New System.Windows.Forms.TextBox()
        Me.AnswerPictureBox = New System.Windows.Forms.PictureBox()
        Me.SummaryCheckBox = New System.Windows.Forms.CheckBox()
        Me.SummaryGroupBox = New System.Windows.Forms.GroupBox()
        Me.IdCorrectLabel = New System.Windows.Forms.Label()
        Me.CorrectLabel = New System.Windows.Forms.Label()
        Me.IdIncorrectLabel = New System.Windows.Forms.Label()
        Me.IncorrectLabel = New System.Windows.Forms.Label()
        Me.CheckAnswerButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.GradeGroupBox.SuspendLayout()
        Me.OperationGroupBox.SuspendLayout()
        Me.ProblemGroupBox.SuspendLayout()
        Me.SummaryGroupBox.SuspendLayout()
        CType(Me.OperatorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EqualPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnswerPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HappyPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeutralPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlusPictureBox
        '
        Me.PlusPictureBox.Image = CType(resources.GetObject("PlusPictureBox.Image"), System.Drawing.Image)
        Me.PlusPictureBox.Location = New System.Drawing.Point(304, 200)
        Me.PlusPictureBox.Name = "PlusPictureBox"
        Me.PlusPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.PlusPictureBox.TabIndex = 7
        Me.PlusPictureBox.TabStop = False
        Me.PlusPictureBox.Visible = False
        '
        'MinusPictureBox
        '
        Me.MinusPictureBox.Image = CType(resources.GetObject("MinusPictureBox.Image"), System.Drawing.Image)
        Me.MinusPictureBox.Location = New System.Drawing.Point(360, 200)
        Me.MinusPictureBox.Name = "MinusPictureBox"
        Me.MinusPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.MinusPictureBox.TabIndex = 8
        Me.MinusPictureBox.TabStop = False
        Me.MinusPictureBox.Visible = False
        '
        'HappyPictureBox
        '
        Me.HappyPictureBox.Image = CType(resources.GetObject("HappyPictureBox.Image"), System.Drawing.Image)
        Me.HappyPictureBox.Location = New System.Drawing.Point(416, 200)
        Me.HappyPictureBox.Name = "HappyPictureBox"
        Me.HappyPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.HappyPictureBox.TabIndex = 9
        Me.HappyPictureBox.TabStop = False
        Me.HappyPictureBox.Visible = False
        '
        'NeutralPictureBox
        '
        Me.NeutralPictureBox.Image = CType(resources.GetObject("NeutralPictureBox.Image"), System.Drawing.Image)
        Me.NeutralPictureBox.Location = New System.Drawing.Point(472, 200)
        Me.NeutralPictureBox.Name = "NeutralPictureBox"
        Me.NeutralPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.NeutralPictureBox.TabIndex = 10
        Me.NeutralPictureBox.TabStop = False
        Me.NeutralPictureBox.Visible = False
        '
        'GradeGroupBox
        '
        Me.GradeGroupBox.Controls.Add(Me.Grade2RadioButton)
        Me.GradeGroupBox.Controls.Add(Me.Grade1RadioButton)
        Me.GradeGroupBox.Location = New System.Drawing.Point(16, 8)
        Me.GradeGroupBox.Name = "GradeGroupBox"
        Me.GradeGroupBox.Size = New System.Drawing.Size(128, 80)
        Me.GradeGroupBox.TabIndex = 0
        Me.GradeGroupBox.TabStop = False
        Me.GradeGroupBox.Text = "Grade"
        '
        'Grade1RadioButton
        '
        Me.Grade1RadioButton.Checked = True
        Me.Grade1RadioButton.Location = New System.Drawing.Point(16, 24)
        Me.Grade1RadioButton.Name = "Grade1RadioButton"
        Me.Grade1RadioButton.Size = New System.Drawing.Size(96, 24)
        Me.Grade1RadioButton.TabIndex = 0
        Me.Grade1RadioButton.TabStop = True
        Me.Grade1RadioButton.Text = "Grade &1"
        '
        'Grade2RadioButton
        '
        Me.Grade2RadioButton.Location = New System.Drawing.Point(16, 48)
        Me.Grade2RadioButton.Name = "Grade2RadioButton"
        Me.Grade2RadioButton.Size = New System.Drawing.Size(96, 24)
        Me.Grade2RadioButton.TabIndex = 1
        Me.Grade2RadioButton.Text = "Grade &2"
        '
        'OperationGroupBox
        '
        Me.OperationGroupBox.Controls.Add(Me.SubtractionRadioButton)
        Me.OperationGroupBox.Controls.Add(Me.AdditionRadioButton)
        Me.OperationGroupBox.Location = New System.Drawing.Point(160, 8)
        Me.OperationGroupBox.Name = "OperationGroupBox"
        Me.OperationGroupBox.Size = New System.Drawing.Size(128, 80)
        Me.OperationGroupBox.TabIndex = 1
        Me.OperationGroupBox.TabStop = False
        Me.OperationGroupBox.Text = "Operation"
        '
        'AdditionRadioButton
        '
        Me.AdditionRadioButton.Checked = True
        Me.AdditionRadioButton.Location = New System.Drawing.Point(16, 24)
        Me.AdditionRadioButton.Name = "AdditionRadioButton"
        Me.AdditionRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.AdditionRadioButton.TabIndex = 0
        Me.AdditionRadioButton.TabStop = True
        Me.AdditionRadioButton.Text = "&Addition"
        '
        'SubtractionRadioButton
        '
        Me.SubtractionRadioButton.Location = New System.Drawing.Point(16, 48)
        Me.SubtractionRadioButton.Name = "SubtractionRadioButton"
        Me.SubtractionRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.SubtractionRadioButton.TabIndex = 1
        Me.SubtractionRadioButton.Text = "&Subtraction"
        '
        'ProblemGroupBox
        '
        Me.ProblemGroupBox.Controls.Add(Me.AnswerPictureBox)
        Me.ProblemGroupBox.Controls.Add(Me.AnswerTextBox)
        Me.ProblemGroupBox.Controls.Add(Me.EqualPictureBox)
        Me.ProblemGroupBox.Controls.Add(Me.Num2Label)
        Me.ProblemGroupBox.Controls.Add(Me.OperatorPictureBox)
        Me.ProblemGroupBox.Controls.Add(Me.Num1Label)
        Me.ProblemGroupBox.Location = New System.Drawing.Point(16, 96)
        Me.ProblemGroupBox.Name = "ProblemGroupBox"
        Me.ProblemGroupBox.Size = New System.Drawing.Size(400, 88)
        Me.ProblemGroupBox.TabIndex = 2
        Me.ProblemGroupBox.TabStop = False
        Me.ProblemGroupBox.Text = "Problem"
        '
        'Num1Label
        '
        Me.Num1Label.Location = New System.Drawing.Point(16, 36)
        Me.Num1Label.Name = "Num1Label"
        Me.Num1Label.Size = New System.Drawing.Size(48, 24)
        Me.Num1Label.TabIndex = 0
        Me.Num1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OperatorPictureBox
        '
        Me.OperatorPictureBox.Image = Me.PlusPictureBox.Image
        Me.OperatorPictureBox.Location = New System.Drawing.Point(72, 32)
        Me.OperatorPictureBox.Name = "OperatorPictureBox"
        Me.OperatorPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.OperatorPictureBox.TabIndex = 1
        Me.OperatorPictureBox.TabStop = False
        '
        'Num2Label
        '
        Me.Num2Label.Location = New System.Drawing.Point(112, 36)
        Me.Num2Label.Name = "Num2Label"
        Me.Num2Label.Size = New System.Drawing.Size(48, 24)
        Me.Num2Label.TabIndex = 2
        Me.Num2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EqualPictureBox
        '
        Me.EqualPictureBox.Image = CType(resources.GetObject("EqualPictureBox.Image"), System.Drawing.Image)
        Me.EqualPictureBox.Location = New System.Drawing.Point(168, 32)
        Me.EqualPictureBox.Name = "EqualPictureBox"
        Me.EqualPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.EqualPictureBox.TabIndex = 3
        Me.EqualPictureBox.TabStop = False
        '
        'AnswerTextBox
        '
        Me.AnswerTextBox.Location = New System.Drawing.Point(208, 36)
        Me.AnswerTextBox.Name = "AnswerTextBox"
        Me.AnswerTextBox.Size = New System.Drawing.Size(64, 23)
        Me.AnswerTextBox.TabIndex = 4
        Me.AnswerTextBox.Text = ""
        '
        'AnswerPictureBox
        '
        Me.AnswerPictureBox.Location = New System.Drawing.Point(296, 24)
        Me.AnswerPictureBox.Name = "AnswerPictureBox"
        Me.AnswerPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.AnswerPictureBox.TabIndex = 5
        Me.AnswerPictureBox.TabStop = False
        '
        'SummaryCheckBox
        '
        Me.SummaryCheckBox.Location = New System.Drawing.Point(432, 16)
        Me.SummaryCheckBox.Name = "SummaryCheckBox"
        Me.SummaryCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.SummaryCheckBox.TabIndex = 5
        Me.SummaryCheckBox.Text = "S&ummary"
        '
        'SummaryGroupBox
        '
        Me.SummaryGroupBox.Controls.Add(Me.IncorrectLabel)
        Me.SummaryGroupBox.Controls.Add(Me.IdIncorrectLabel)
        Me.SummaryGroupBox.Controls.Add(Me.CorrectLabel)
        Me.SummaryGroupBox.Controls.Add(Me.IdCorrectLabel)
        Me.SummaryGroupBox.Location = New System.Drawing.Point(432, 96)
        Me.SummaryGroupBox.Name = "SummaryGroupBox"
        Me.SummaryGroupBox.Size = New System.Drawing.Size(128, 88)
        Me.SummaryGroupBox.TabIndex = 6
        Me.SummaryGroupBox.TabStop = False
        Me.SummaryGroupBox.Text = "Summary"
        Me.SummaryGroupBox.Visible = False
        '
        'IdCorrectLabel
        '
        Me.IdCorrectLabel.Location = New System.Drawing.Point(8, 28)
        Me.IdCorrectLabel.Name = "IdCorrectLabel"
        Me.IdCorrectLabel.Size = New System.Drawing.Size(72, 20)
        Me.IdCorrectLabel.TabIndex = 0
        Me.IdCorrectLabel.Text = "Correct:"
        '
        'CorrectLabel
        '
        Me.CorrectLabel.Location = New System.Drawing.Point(80, 28)
        Me.CorrectLabel.Name = "CorrectLabel"
        Me.CorrectLabel.Size = New System.Drawing.Size(40, 20)
        Me.CorrectLabel.TabIndex = 1
        Me.CorrectLabel.Text = "0"
        '
        'IdIncorrectLabel
        '
        Me.IdIncorrectLabel.Location = New System.Drawing.Point(8, 56)
        Me.IdIncorrectLabel.Name = "IdIncorrectLabel"
        Me.IdIncorrectLabel.Size = New System.Drawing.Size(72, 20)
        Me.IdIncorrectLabel.TabIndex = 2
        Me.IdIncorrectLabel.Text = "Incorrect:"
        '
        'IncorrectLabel
        '
        Me.IncorrectLabel.Location = New System.Drawing.Point(80, 56)
        Me.IncorrectLabel.Name = "IncorrectLabel"
        Me.IncorrectLabel.Size = New System.Drawing.Size(40, 20)
        Me.IncorrectLabel.TabIndex = 3
        Me.IncorrectLabel.Text = "0"
        '
        'CheckAnswerButton
        '
        Me.CheckAnswerButton.Location = New System.Drawing.Point(16, 200)
        Me.CheckAnswerButton.Name = "CheckAnswerButton"
        Me.CheckAnswerButton.Size = New System.Drawing.Size(128, 32)
        Me.CheckAnswerButton.TabIndex = 3
        Me.CheckAnswerButton.Text = "&Check Answer"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(160, 200)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(128, 32)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "E&xit"
        '
        'MathForm
        '
        Me.AcceptButton = Me.CheckAnswerButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(576, 248)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PlusPictureBox, Me.MinusPictureBox, Me.HappyPictureBox, Me.NeutralPictureBox, Me.ExitButton, Me.CheckAnswerButton, Me.SummaryGroupBox, Me.SummaryCheckBox, Me.ProblemGroupBox, Me.OperationGroupBox, Me.GradeGroupBox})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "MathForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Math Practice"
        Me.GradeGroupBox.ResumeLayout(False)
        Me.OperationGroupBox.ResumeLayout(False)
        Me.ProblemGroupBox.ResumeLayout(False)
        Me.SummaryGroupBox.ResumeLayout(False)
        CType(Me.OperatorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EqualPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnswerPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlusPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinusPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HappyPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
