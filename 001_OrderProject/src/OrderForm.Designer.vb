Partial Class OrderForm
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

    Friend WithEvents IdAddressLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdTotalBoardsLabel As System.Windows.Forms.Label
    Friend WithEvents BlueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents TotalBoardsLabel As System.Windows.Forms.Label
    Friend WithEvents IdTotalPriceLabel As System.Windows.Forms.Label
    Friend WithEvents PhonePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalcButton As System.Windows.Forms.Button
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YellowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdCityLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalPriceLabel As System.Windows.Forms.Label
    Friend WithEvents IdRateLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdPriceLabel As System.Windows.Forms.Label
    Friend WithEvents IdYellowLabel As System.Windows.Forms.Label
    Friend WithEvents IdNameLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents IdBlueLabel As System.Windows.Forms.Label
    Friend WithEvents IdStateLabel As System.Windows.Forms.Label
    Friend WithEvents IdZipLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OrderForm))
        Me.IdAddressLabel = New System.Windows.Forms.Label
        Me.HeadingLabel = New System.Windows.Forms.Label
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.IdTotalBoardsLabel = New System.Windows.Forms.Label
        Me.BlueTextBox = New System.Windows.Forms.TextBox
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.ExitButton = New System.Windows.Forms.Button
        Me.TotalBoardsLabel = New System.Windows.Forms.Label
        Me.IdTotalPriceLabel = New System.Windows.Forms.Label
        Me.PhonePictureBox = New System.Windows.Forms.PictureBox
        Me.RateTextBox = New System.Windows.Forms.TextBox
        Me.CalcButton = New System.Windows.Forms.Button
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.YellowTextBox = New System.Windows.Forms.TextBox
        Me.IdCityLabel = New System.Windows.Forms.Label
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.TotalPriceLabel = New System.Windows.Forms.Label
        Me.IdRateLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.IdPriceLabel = New System.Windows.Forms.Label
        Me.IdYellowLabel = New System.Windows.Forms.Label
        Me.IdNameLabel = New System.Windows.Forms.Label
        Me.ClearButton = New System.Windows.Forms.Button
        Me.IdBlueLabel = New System.Windows.Forms.Label
        Me.IdStateLabel = New System.Windows.Forms.Label
        Me.IdZipLabel = New System.Windows.Forms.Label
        CType(Me.PhonePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdAddressLabel
        '
        Me.IdAddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdAddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdAddressLabel.Location = New System.Drawing.Point(32, 368)
        Me.IdAddressLabel.Name = "IdAddressLabel"
        Me.IdAddressLabel.Size = New System.Drawing.Size(128, 23)
        Me.IdAddressLabel.TabIndex = 19
        Me.IdAddressLabel.Text = "Address:"
        '
        'HeadingLabel
        '
        Me.HeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeadingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.HeadingLabel.ForeColor = System.Drawing.Color.Blue
        Me.HeadingLabel.Location = New System.Drawing.Point(16, 48)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(392, 48)
        Me.HeadingLabel.TabIndex = 26
        Me.HeadingLabel.Text = "Phone Supplies"
        Me.HeadingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(264, 232)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(160, 26)
        Me.PriceTextBox.TabIndex = 5
        Me.PriceTextBox.Text = ""
        '
        'ZipTextBox
        '
        Me.ZipTextBox.Location = New System.Drawing.Point(264, 472)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(160, 26)
        Me.ZipTextBox.TabIndex = 11
        Me.ZipTextBox.Text = ""
        '
        'IdTotalBoardsLabel
        '
        Me.IdTotalBoardsLabel.AutoSize = True
        Me.IdTotalBoardsLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdTotalBoardsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdTotalBoardsLabel.Location = New System.Drawing.Point(32, 528)
        Me.IdTotalBoardsLabel.Name = "IdTotalBoardsLabel"
        Me.IdTotalBoardsLabel.Size = New System.Drawing.Size(169, 20)
        Me.IdTotalBoardsLabel.TabIndex = 25
        Me.IdTotalBoardsLabel.Text = "Total Number of Boards:"
        '
        'BlueTextBox
        '
        Me.BlueTextBox.Location = New System.Drawing.Point(216, 152)
        Me.BlueTextBox.Name = "BlueTextBox"
        Me.BlueTextBox.Size = New System.Drawing.Size(160, 26)
        Me.BlueTextBox.TabIndex = 1
        Me.BlueTextBox.Text = ""
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MessageLabel.Location = New System.Drawing.Point(56, 600)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(344, 80)
        Me.MessageLabel.TabIndex = 28
        Me.MessageLabel.Text = "Click the Calculate button to calculate the amount of the sale and your name."
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(200, 704)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(150, 50)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "E&xit"
        '
        'TotalBoardsLabel
        '
        Me.TotalBoardsLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalBoardsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TotalBoardsLabel.Location = New System.Drawing.Point(216, 528)
        Me.TotalBoardsLabel.Name = "TotalBoardsLabel"
        Me.TotalBoardsLabel.Size = New System.Drawing.Size(208, 23)
        Me.TotalBoardsLabel.TabIndex = 15
        '
        'IdTotalPriceLabel
        '
        Me.IdTotalPriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdTotalPriceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdTotalPriceLabel.Location = New System.Drawing.Point(32, 552)
        Me.IdTotalPriceLabel.Name = "IdTotalPriceLabel"
        Me.IdTotalPriceLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdTotalPriceLabel.TabIndex = 24
        Me.IdTotalPriceLabel.Text = "Total Price:"
        '
        'PhonePictureBox
        '
        Me.PhonePictureBox.Image = CType(resources.GetObject("PhonePictureBox.Image"), System.Drawing.Image)
        Me.PhonePictureBox.Location = New System.Drawing.Point(168, 112)
        Me.PhonePictureBox.Name = "PhonePictureBox"
        Me.PhonePictureBox.Size = New System.Drawing.Size(275, 16)
        Me.PhonePictureBox.TabIndex = 30
        Me.PhonePictureBox.TabStop = False
        '
        'RateTextBox
        '
        Me.RateTextBox.Location = New System.Drawing.Point(264, 272)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.Size = New System.Drawing.Size(160, 26)
        Me.RateTextBox.TabIndex = 9
        Me.RateTextBox.Text = ""
        '
        'CalcButton
        '
        Me.CalcButton.Location = New System.Drawing.Point(8, 704)
        Me.CalcButton.Name = "CalcButton"
        Me.CalcButton.Size = New System.Drawing.Size(150, 50)
        Me.CalcButton.TabIndex = 2
        Me.CalcButton.Text = "&Calc"
        '
        'StateTextBox
        '
        Me.StateTextBox.Location = New System.Drawing.Point(264, 432)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(160, 26)
        Me.StateTextBox.TabIndex = 9
        Me.StateTextBox.Text = "IL"
        '
        'YellowTextBox
        '
        Me.YellowTextBox.Location = New System.Drawing.Point(216, 192)
        Me.YellowTextBox.Name = "YellowTextBox"
        Me.YellowTextBox.Size = New System.Drawing.Size(160, 26)
        Me.YellowTextBox.TabIndex = 2
        Me.YellowTextBox.Text = ""
        '
        'IdCityLabel
        '
        Me.IdCityLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdCityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdCityLabel.Location = New System.Drawing.Point(32, 408)
        Me.IdCityLabel.Name = "IdCityLabel"
        Me.IdCityLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdCityLabel.TabIndex = 20
        Me.IdCityLabel.Text = "City:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(216, 352)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(264, 26)
        Me.AddressTextBox.TabIndex = 6
        Me.AddressTextBox.Text = ""
        '
        'CityTextBox
        '
        Me.CityTextBox.Location = New System.Drawing.Point(216, 392)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(160, 26)
        Me.CityTextBox.TabIndex = 7
        Me.CityTextBox.Text = ""
        '
        'TotalPriceLabel
        '
        Me.TotalPriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalPriceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TotalPriceLabel.Location = New System.Drawing.Point(216, 552)
        Me.TotalPriceLabel.Name = "TotalPriceLabel"
        Me.TotalPriceLabel.Size = New System.Drawing.Size(88, 23)
        Me.TotalPriceLabel.TabIndex = 16
        '
        'IdRateLabel
        '
        Me.IdRateLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdRateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdRateLabel.Location = New System.Drawing.Point(32, 272)
        Me.IdRateLabel.Name = "IdRateLabel"
        Me.IdRateLabel.Size = New System.Drawing.Size(224, 23)
        Me.IdRateLabel.TabIndex = 22
        Me.IdRateLabel.Text = "Sales Tax Rate (Example for 8% = 0.08):"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(216, 312)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(160, 26)
        Me.NameTextBox.TabIndex = 8
        Me.NameTextBox.Text = ""
        '
        'IdPriceLabel
        '
        Me.IdPriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdPriceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdPriceLabel.Location = New System.Drawing.Point(32, 232)
        Me.IdPriceLabel.Name = "IdPriceLabel"
        Me.IdPriceLabel.Size = New System.Drawing.Size(224, 23)
        Me.IdPriceLabel.TabIndex = 14
        Me.IdPriceLabel.Text = "Price per Board:"
        '
        'IdYellowLabel
        '
        Me.IdYellowLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdYellowLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdYellowLabel.Location = New System.Drawing.Point(32, 192)
        Me.IdYellowLabel.Name = "IdYellowLabel"
        Me.IdYellowLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdYellowLabel.TabIndex = 13
        Me.IdYellowLabel.Text = "Yellow:"
        '
        'IdNameLabel
        '
        Me.IdNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdNameLabel.Location = New System.Drawing.Point(32, 312)
        Me.IdNameLabel.Name = "IdNameLabel"
        Me.IdNameLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdNameLabel.TabIndex = 12
        Me.IdNameLabel.Text = "Name:"
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(398, 704)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(150, 50)
        Me.ClearButton.TabIndex = 3
        Me.ClearButton.Text = "C&lear"
        '
        'IdBlueLabel
        '
        Me.IdBlueLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdBlueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdBlueLabel.Location = New System.Drawing.Point(32, 152)
        Me.IdBlueLabel.Name = "IdBlueLabel"
        Me.IdBlueLabel.Size = New System.Drawing.Size(72, 16)
        Me.IdBlueLabel.TabIndex = 10
        Me.IdBlueLabel.Text = "Blue:"
        '
        'IdStateLabel
        '
        Me.IdStateLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdStateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdStateLabel.Location = New System.Drawing.Point(32, 432)
        Me.IdStateLabel.Name = "IdStateLabel"
        Me.IdStateLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdStateLabel.TabIndex = 21
        Me.IdStateLabel.Text = "State:"
        '
        'IdZipLabel
        '
        Me.IdZipLabel.BackColor = System.Drawing.Color.Transparent
        Me.IdZipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IdZipLabel.Location = New System.Drawing.Point(32, 472)
        Me.IdZipLabel.Name = "IdZipLabel"
        Me.IdZipLabel.Size = New System.Drawing.Size(88, 23)
        Me.IdZipLabel.TabIndex = 23
        Me.IdZipLabel.Text = "Zip:"
        '
        'OrderForm
        '
        Me.AcceptButton = Me.CalcButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.CancelButton = Me.ExitButton
        Me.ClientSize = New System.Drawing.Size(562, 768)
        Me.Controls.Add(Me.IdZipLabel)
        Me.Controls.Add(Me.IdStateLabel)
        Me.Controls.Add(Me.IdBlueLabel)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.IdNameLabel)
        Me.Controls.Add(Me.IdYellowLabel)
        Me.Controls.Add(Me.IdPriceLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.IdRateLabel)
        Me.Controls.Add(Me.TotalPriceLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.IdCityLabel)
        Me.Controls.Add(Me.YellowTextBox)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.CalcButton)
        Me.Controls.Add(Me.RateTextBox)
        Me.Controls.Add(Me.PhonePictureBox)
        Me.Controls.Add(Me.IdTotalPriceLabel)
        Me.Controls.Add(Me.TotalBoardsLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.BlueTextBox)
        Me.Controls.Add(Me.IdTotalBoardsLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.IdAddressLabel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Name = "OrderForm"
        Me.Text = "Phone Supplies"
        CType(Me.PhonePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
