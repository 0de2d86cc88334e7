Partial Class SeminarForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    Friend WithEvents IdSeatLabel As System.Windows.Forms.Label
    Friend WithEvents SeatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParticipantTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents IdParticipantLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents IdCompanyLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayButton As System.Windows.Forms.Button
    Friend WithEvents InitializeButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents SeminarPrintDocument As System.Drawing.Printing.PrintDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.SeatTextBox = New System.Windows.Forms.TextBox()
        Me.IdCompanyLabel = New System.Windows.Forms.Label()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.IdSeatLabel = New System.Windows.Forms.Label()
        Me.InitializeButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.IdParticipantLabel = New System.Windows.Forms.Label()
        Me.DisplayButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.ParticipantTextBox = New System.Windows.Forms.TextBox()
        Me.SeminarPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.SuspendLayout()
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.Location = New System.Drawing.Point(24, 136)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(216, 23)
        Me.CompanyTextBox.TabIndex = 5
        Me.CompanyTextBox.Text = ""
        '
        'SeatTextBox
        '
        Me.SeatTextBox.Location = New System.Drawing.Point(24, 40)
        Me.SeatTextBox.Name = "SeatTextBox"
        Me.SeatTextBox.Size = New System.Drawing.Size(40, 23)
        Me.SeatTextBox.TabIndex = 1
        Me.SeatTextBox.Text = ""
        '
        'IdCompanyLabel
        '
        Me.IdCompanyLabel.AutoSize = True
        Me.IdCompanyLabel.Location = New System.Drawing.Point(24, 120)
        Me.IdCompanyLabel.Name = "IdCompanyLabel"
        Me.IdCompanyLabel.Size = New System.Drawing.Size(102, 16)
        Me.IdCompanyLabel.TabIndex = 4
        Me.IdCompanyLabel.Text = "&Company name:"
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(264, 56)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(128, 23)
        Me.AddButton.TabIndex = 7
        Me.AddButton.Text = "&Add to File"
        '
        'IdSeatLabel
        '
        Me.IdSeatLabel.AutoSize = True
        Me.IdSeatLabel.Location = New System.Drawing.Point(24, 24)
        Me.IdSeatLabel.Name = "IdSeatLabel"
        Me.IdSeatLabel.Size = New System.Drawing.Size(85, 16)
        Me.IdSeatLabel.TabIndex = 0
        Me.IdSeatLabel.Text = "&Seat number:"
        '
        'InitializeButton
        '
        Me.InitializeButton.Location = New System.Drawing.Point(264, 24)
        Me.InitializeButton.Name = "InitializeButton"
        Me.InitializeButton.Size = New System.Drawing.Size(128, 23)
        Me.InitializeButton.TabIndex = 6
        Me.InitializeButton.Text = "&Initialize File"
        '
        'PrintButton
        '
        Me.PrintButton.Location = New System.Drawing.Point(264, 152)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(128, 23)
        Me.PrintButton.TabIndex = 10
        Me.PrintButton.Text = "&Print File"
        '
        'RemoveButton
        '
        Me.RemoveButton.Location = New System.Drawing.Point(264, 120)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(128, 23)
        Me.RemoveButton.TabIndex = 9
        Me.RemoveButton.Text = "&Remove from File"
        '
        'IdParticipantLabel
        '
        Me.IdParticipantLabel.AutoSize = True
        Me.IdParticipantLabel.Location = New System.Drawing.Point(24, 72)
        Me.IdParticipantLabel.Name = "IdParticipantLabel"
        Me.IdParticipantLabel.Size = New System.Drawing.Size(109, 16)
        Me.IdParticipantLabel.TabIndex = 2
        Me.IdParticipantLabel.Text = "Participant &name:"
        '
        'DisplayButton
        '
        Me.DisplayButton.Location = New System.Drawing.Point(264, 88)
        Me.DisplayButton.Name = "DisplayButton"
        Me.DisplayButton.Size = New System.Drawing.Size(128, 23)
        Me.DisplayButton.TabIndex = 8
        Me.DisplayButton.Text = "&Display Names"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(264, 184)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(128, 23)
        Me.ExitButton.TabIndex = 11
        Me.ExitButton.Text = "E&xit"
        '
        'ParticipantTextBox
        '
        Me.ParticipantTextBox.Location = New System.Drawing.Point(24, 88)
        Me.ParticipantTextBox.Name = "ParticipantTextBox"
        Me.ParticipantTextBox.Size = New System.Drawing.Size(216, 23)
        Me.ParticipantTextBox.TabIndex = 3
        Me.ParticipantTextBox.Text = ""
        '
        'SeminarForm
        '
        Me.AcceptButton = Me.AddButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(424, 237)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PrintButton, Me.InitializeButton, Me.CompanyTextBox, Me.IdCompanyLabel, Me.IdParticipantLabel, Me.IdSeatLabel, Me.DisplayButton, Me.ExitButton, Me.RemoveButton, Me.AddButton, Me.ParticipantTextBox, Me.SeatTextBox})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "SeminarForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seminar Participant Information"
        Me.ResumeLayout(False)

    End Sub

End Class
