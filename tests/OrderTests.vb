Imports Order_Project

Public Class OrderTests
    Inherits FormTest

    Private ReadOnly _form As OrderForm = Open(Of OrderForm)()

    Private Function Box(name As String) As TextBox
        Return Find(Of TextBox)(_form, name & "TextBox")
    End Function

    Private Function Result(name As String) As String
        Return Find(Of Label)(_form, name & "Label").Text
    End Function

    Private Function Calc(ParamArray answers() As String) As List(Of String)
        Return Answer(AddressOf Find(Of Button)(_form, "CalcButton").PerformClick, answers)
    End Function

    ''' <summary>
    ''' Price 4 and rate 0.08 are fixed, so only the two quantities change between calls.
    ''' </summary>
    Private Sub Fill(blue As String, yellow As String)
        Box("Blue").Text = blue
        Box("Yellow").Text = yellow
        Box("Price").Text = "4"
        Box("Rate").Text = "0.08"
    End Sub

    <Fact>
    Public Sub CalcShowsBoardsTotalAndTaxWithTheSalesperson()
        Fill("3", "2")
        ' The input box offers "" and gets "Pat". 3 + 2 = 5 boards at $4 is $20, tax at 0.08 is
        ' $1.60, total $21.60.
        Assert.Equal({""}, Calc("=Pat"))
        Assert.Equal("5", Result("TotalBoards"))
        Assert.Equal("$21.60", Result("TotalPrice"))
        Assert.Equal("The sales tax was $1.60." & vbCrLf & "Pat", Result("Message"))

        ' With "many" and an empty box, both quantities count as 0; the input box now offers the
        ' remembered "Pat", which OK keeps.
        Fill("many", "")
        Assert.Equal({"Pat"}, Calc("OK"))
        Assert.Equal("0", Result("TotalBoards"))
        Assert.Equal("$0.00", Result("TotalPrice"))
    End Sub

    <Fact>
    Public Sub ClearOrderEmptiesTheOrder()
        ' State gets "x" too, yet Clear sets it to "IL" instead of emptying it.
        For Each name In {"Name", "Address", "City", "Zip", "State"}
            Box(name).Text = "x"
        Next
        Fill("3", "2")
        Calc("=Pat")

        Find(Of Button)(_form, "ClearButton").PerformClick()
        For Each name In {"Name", "Address", "City", "Zip", "Blue", "Yellow"}
            Assert.Equal("", Box(name).Text)
        Next
        Assert.Equal("IL", Box("State").Text)
        Assert.Equal("", Result("TotalBoards") & Result("TotalPrice") & Result("Message"))
        ' Clear also puts focus back on the Name box.
        Assert.Same(Box("Name"), _form.ActiveControl)
    End Sub

    <Fact>
    Public Sub EditingAQuantityPriceOrRateBlanksTheResults()
        ' For each box, a fresh result is calculated and then "1" is appended to that box, which
        ' must blank all three results.
        For Each name In {"Blue", "Yellow", "Price", "Rate"}
            Fill("3", "2")
            Calc("=Pat")
            Box(name).Text &= "1"
            Assert.Equal("", Result("TotalBoards") & Result("TotalPrice") & Result("Message"))
        Next
    End Sub

    <Fact>
    Public Sub NoBoxOrLabelCoversAnother()
        ' Only the form's top-level controls are compared; every pair is checked both ways, so one
        ' overlap is listed twice, as "A / B" and "B / A".
        Dim controls = _form.Controls.Cast(Of Control)()
        Assert.Empty(From one In controls From other In controls
                     Where one IsNot other AndAlso one.Bounds.IntersectsWith(other.Bounds)
                     Select one.Name & " / " & other.Name)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Find(Of Button)(_form, "ExitButton").PerformClick()
        Assert.True(_form.IsDisposed)
    End Sub

End Class
