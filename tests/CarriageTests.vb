Imports System.IO
Imports Carriage_Project

Public Class CarriageTests
    Inherits FormTest

    ''' <summary>
    ''' Fills both boxes and clicks Add through Answer with no replies, so any dialog the click
    ''' opens is closed and its text returned; an empty result means Add showed no dialog.
    ''' </summary>
    Private Function Add(form As CarriageForm, name As String, price As String) As List(Of String)
        Find(Of TextBox)(form, "NameTextBox").Text = name
        Find(Of TextBox)(form, "PriceTextBox").Text = price
        Return Answer(AddressOf Find(Of Button)(form, "AddButton").PerformClick)
    End Function

    <Fact>
    Public Sub StartAsksWhetherToEmptyTheReport()
        ' Each test runs in its own new temporary folder, so the report file is seeded here to see
        ' whether answering No keeps its contents.
        File.WriteAllText("preview.txt", "Gala" & vbCrLf)
        ' The start-up question appears while Open shows the form; Open answers it and keeps its
        ' message in Shown.
        Open(Of CarriageForm)("No")
        Assert.Equal({"Create new file?"}, Shown)
        Assert.Equal("Gala" & vbCrLf, File.ReadAllText("preview.txt"))

        ' A second form answered Yes empties the same file.
        Open(Of CarriageForm)("Yes")
        Assert.Equal("", File.ReadAllText("preview.txt"))
    End Sub

    <Fact>
    Public Sub AddAppendsAPaddedLine()
        Dim form = Open(Of CarriageForm)("Yes")
        Dim picker = Find(Of DateTimePicker)(form, "EventDateTimePicker")
        ' The middle column is the picker's own Text, whose format can vary, so the expected lines
        ' below are built from picker.Text instead of a fixed date string.
        picker.Value = New Date(2026, 12, 24)
        Assert.Empty(Add(form, "Winter Gala", "125.5"))
        Assert.Empty(Add(form, "Brunch", "40"))

        ' Each line is the name padded to 30, the date padded to 34, then the price with two
        ' decimals: "125.5" becomes "125.50" and "40" becomes "40.00".
        Assert.Equal({"Winter Gala".PadRight(30) & picker.Text.PadRight(34) & "125.50",
                      "Brunch".PadRight(30) & picker.Text.PadRight(34) & "40.00"}, File.ReadAllLines("preview.txt"))
        Assert.Contains("2026", picker.Text)
        Assert.Equal("", Find(Of TextBox)(form, "NameTextBox").Text & Find(Of TextBox)(form, "PriceTextBox").Text)
    End Sub

    <Fact>
    Public Sub PrintReportPrintsTheFile()
        Dim form = Open(Of CarriageForm)("Yes")
        Add(form, "Winter Gala", "125.5")
        ' Printed also asserts that the click opens no dialog.
        Dim page = Printed(AddressOf Find(Of Button)(form, "PrintButton").PerformClick)

        Assert.Contains("Carriage House Special Events Report", page)
        Assert.Matches("Event +Date +Price", page)
        Assert.Matches("Winter Gala +\S.*, \d{4} +125\.50", page)


        ' Once the file is gone, Print shows a message, which the "OK" reply closes.
        File.Delete("preview.txt")
        Assert.Equal({"File does not exist."}, Answer(AddressOf Find(Of Button)(form, "PrintButton").PerformClick, "OK"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form = Open(Of CarriageForm)("No")
        Find(Of Button)(form, "ExitButton").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
