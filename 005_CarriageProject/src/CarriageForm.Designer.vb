Partial Class CarriageForm

    Inherits System.Windows.Forms.Form
    Friend WithEvents ReportPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents IdHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents EventDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IdNameLabel As System.Windows.Forms.Label
    Friend WithEvents IdPriceLabel As System.Windows.Forms.Label
    Friend WithEvents IdDateLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.IdHeadingLabel = New System.Windows.Forms.Label
        Me.ExitButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.IdPriceLabel = New System.Windows.Forms.Label
        Me.IdNameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.IdDateLabel = New System.Windows.Forms.Label
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.PrintButton = New System.Windows.Forms.Button
        Me.EventDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ReportPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'IdHeadingLabel
        '
        Me.IdHeadingLabel.AutoSize = True
        Me.IdHeadingLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdHeadingLabel.Location = New System.Drawing.Point(71, 24)
        Me.IdHeadingLabel.Name = "IdHeadingLabel"
        Me.IdHeadingLabel.Size = New System.Drawing.Size(226, 20)
        Me.IdHeadingLabel.TabIndex = 9
        Me.IdHeadingLabel.Text = "Carriage House Special Events"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(248, 168)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(88, 24)
        Me.ExitButton.TabIndex = 8
        Me.ExitButton.Text = "E&xit"
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(24, 168)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(104, 24)
        Me.AddButton.TabIndex = 6
        Me.AddButton.Text = "&Add to Report"
        '
        'IdPriceLabel
        '
        Me.IdPriceLabel.AutoSize = True
        Me.IdPriceLabel.Location = New System.Drawing.Point(24, 104)
        Me.IdPriceLabel.Name = "IdPriceLabel"
        Me.IdPriceLabel.Size = New System.Drawing.Size(38, 16)
        Me.IdPriceLabel.TabIndex = 2
        Me.IdPriceLabel.Text = "Pr&ice:"
        '
        'IdNameLabel
        '
        Me.IdNameLabel.AutoSize = True
        Me.IdNameLabel.Location = New System.Drawing.Point(24, 56)
        Me.IdNameLabel.Name = "IdNameLabel"
        Me.IdNameLabel.Size = New System.Drawing.Size(80, 16)
        Me.IdNameLabel.TabIndex = 0
        Me.IdNameLabel.Text = "Event &name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(24, 72)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(312, 23)
        Me.NameTextBox.TabIndex = 1
        Me.NameTextBox.Text = ""
        '
        'IdDateLabel
        '
        Me.IdDateLabel.AutoSize = True
        Me.IdDateLabel.Location = New System.Drawing.Point(120, 104)
        Me.IdDateLabel.Name = "IdDateLabel"
        Me.IdDateLabel.Size = New System.Drawing.Size(37, 16)
        Me.IdDateLabel.TabIndex = 4
        Me.IdDateLabel.Text = "&Date:"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(24, 120)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(80, 23)
        Me.PriceTextBox.TabIndex = 3
        Me.PriceTextBox.Text = ""
        '
        'PrintButton
        '
        Me.PrintButton.Location = New System.Drawing.Point(136, 168)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(104, 24)
        Me.PrintButton.TabIndex = 7
        Me.PrintButton.Text = "&Print Report"
        '
        'EventDateTimePicker
        '
        Me.EventDateTimePicker.Location = New System.Drawing.Point(120, 120)
        Me.EventDateTimePicker.Name = "EventDateTimePicker"
        Me.EventDateTimePicker.Size = New System.Drawing.Size(216, 23)
        Me.EventDateTimePicker.TabIndex = 5
        Me.EventDateTimePicker.Value = New Date(2004, 2, 1, 0, 0, 0, 0)
        '
        'CarriageForm
        '
        Me.AcceptButton = Me.AddButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(368, 213)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.EventDateTimePicker, Me.ExitButton, Me.PrintButton, Me.AddButton, Me.PriceTextBox, Me.NameTextBox, Me.IdDateLabel, Me.IdPriceLabel, Me.IdNameLabel, Me.IdHeadingLabel})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CarriageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carriage House"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
