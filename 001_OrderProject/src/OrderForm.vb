Public Class OrderForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for dialogs and the clipboard.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New OrderForm)
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Close the application.
        Me.Close()
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Reset the form
        NameTextBox.Text = ""
        AddressTextBox.Text = ""
        CityTextBox.Text = ""
        ZipTextBox.Text = ""

        BlueTextBox.Text = ""
        YellowTextBox.Text = ""
        ' The reset value matches the designer's default state.
        StateTextBox.Text = "IL"


        TotalBoardsLabel.Text = ""
        TotalPriceLabel.Text = ""
        MessageLabel.Text = ""

        'Move the cursor to NameTextBox
        NameTextBox.Focus()
    End Sub

    Private Sub CalcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcButton.Click

        ' Calculate the total cost of the order.

        Static Username As String        ' Declare variable

        Dim BOARDS As Integer            ' Number of boards
        Dim BlueBoards As Integer        ' Blue boards
        Dim YellowBoards As Integer      ' Yellow boards
        Dim Price As Single              ' Price per board
        Dim RateSalesTax As Single       ' Sales tax rate
        Dim SalesTax As Single           ' Sales tax amount
        Dim BeforeTax As Single          ' Amount before tax
        Dim AfterTax As Single           ' Amount after tax

        ' Convert entered data into numbers
        BlueBoards = CInt(Val(BlueTextBox.Text))
        YellowBoards = CInt(Val(YellowTextBox.Text))
        Price = CSng(Val(PriceTextBox.Text))
        RateSalesTax = CSng(Val(RateTextBox.Text))

        'Asks the user for their name and stores the name in a variable
        Username = InputBox("Enter the salesperson's name", "Name Entry", Username)

        BOARDS = BlueBoards + YellowBoards

        ' Example: 3 blue + 2 yellow = 5 boards at 4.00 gives 20.00 before tax; a rate of 0.08
        ' adds 1.60 tax, for a total of 21.60.
        BeforeTax = BOARDS * Price
        SalesTax = BeforeTax * RateSalesTax
        AfterTax = BeforeTax + SalesTax

        ' Display the results of the calculation
        TotalBoardsLabel.Text = CStr(BOARDS)
        TotalPriceLabel.Text = Format(AfterTax, "currency")
        MessageLabel.Text = "The sales tax was " & Format(SalesTax, "currency") & "." & ControlChars.CrLf & Username

        'Move the focus to the Clear Order button
        ClearButton.Focus()
    End Sub

    ''' <summary>
    ''' Any edit to a quantity, price or rate blanks the old results, so they are never shown
    ''' against changed input.
    ''' </summary>
    Private Sub Clear(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YellowTextBox.TextChanged, PriceTextBox.TextChanged, RateTextBox.TextChanged, BlueTextBox.TextChanged
        TotalBoardsLabel.Text = ""
        TotalPriceLabel.Text = ""
        MessageLabel.Text = ""
    End Sub


End Class
