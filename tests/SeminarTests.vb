Imports System.IO
Imports Seminar_Project

Public Class SeminarTests
    Inherits FormTest

    Private ReadOnly _form As SeminarForm = Open(Of SeminarForm)()

    Private Function Box(name As String) As TextBox
        Return Find(Of TextBox)(_form, name & "TextBox")
    End Function

    ''' <summary>
    ''' Clicks the named button with the given replies; with none, any dialog is closed and its text
    ''' still returned.
    ''' </summary>
    Private Function Click(button As String, ParamArray answers() As String) As List(Of String)
        Return Answer(AddressOf Find(Of Button)(_form, button & "Button").PerformClick, answers)
    End Function

    Private Function Add(seat As String, participant As String, company As String) As List(Of String)
        Box("Seat").Text = seat
        Box("Participant").Text = participant
        Box("Company").Text = company
        Return Click("Add")
    End Function

    ''' <summary>
    ''' The file holds fixed records of 35 characters, so seat n starts at (n - 1) * 35: seat 20
    ''' starts at 665.
    ''' </summary>
    Private Function Record(seat As Integer) As String
        Return File.ReadAllText("preview.data").Substring((seat - 1) * 35, 35)
    End Function

    <Fact>
    Public Sub InitializeFileAsksFirstAndWritesTwentyBlankSeats()
        ' The confirmation is answered No and the follow-up message OK, and no file is created.
        Assert.Equal({"Initialize the file?", "File was not initialized"}, Click("Initialize", "No", "OK"))
        Assert.False(File.Exists("preview.data"))

        Assert.Equal({"Initialize the file?", "File was initialized"}, Click("Initialize", "Yes", "OK"))
        ' Yes writes 20 records of 35 spaces, 700 characters.
        Assert.Equal(New String(" "c, 20 * 35), File.ReadAllText("preview.data"))
    End Sub

    <Fact>
    Public Sub AddWritesSeatsOneToTwentyCutToTheirFields()
        Click("Initialize", "Yes", "OK")
        Add("1", "Ann Lee", "Acme")
        Add("20", "Bartholomew Fitzgerald-Jones", "International Widgets")
        ' A record is the participant padded or cut to 20 characters and the company to 15, so
        ' seat 20 keeps "Bartholomew Fitzgera" and "International W".
        Assert.Equal("Ann Lee".PadRight(20) & "Acme".PadRight(15), Record(1))
        Assert.Equal("Bartholomew Fitzgera" & "International W", Record(20))

        ' Zero, 21 and a non-number each bring the message, and the file stays at 700 characters.
        For Each seat In {"0", "21", "seven"}
            Assert.Equal({"The seat number must be from 1 through 20."}, Add(seat, "Cy", "Co"))
        Next
        Assert.Equal(20 * 35, New FileInfo("preview.data").Length)
    End Sub

    <Fact>
    Public Sub DisplayNamesReadsASeatBack()
        ' No Initialize runs first here, yet the seat written by Add is read back trimmed by
        ' Display.
        Add("7", "Ann Lee", "Acme")
        Box("Seat").Text = "7"
        Click("Display")
        Assert.Equal("Ann Lee", Box("Participant").Text)
        Assert.Equal("Acme", Box("Company").Text)

        ' Seats never written display as two empty boxes with no dialog.
        For Each seat In {"3", "9"}
            Box("Seat").Text = seat
            Assert.Empty(Click("Display"))
            Assert.Equal("", Box("Participant").Text & Box("Company").Text)
        Next
    End Sub

    <Fact>
    Public Sub RemoveBlanksTheSeatAndClearsTheForm()
        Add("5", "Ann Lee", "Acme")
        ' Remove acts on the seat still in the box, 5, writes 35 spaces over that record and
        ' empties all three boxes.
        Click("Remove")
        Assert.Equal("", Box("Seat").Text & Box("Participant").Text & Box("Company").Text)
        Assert.Equal(New String(" "c, 35), Record(5))
    End Sub

    <Fact>
    Public Sub NewSeatClearsTheNamesAndEnteringABoxSelectsItsText()
        Box("Seat").Text = "3"
        Box("Participant").Text = "Ann Lee"
        Box("Company").Text = "Acme"
        ' Changing the seat number clears the name boxes.
        Box("Seat").Text = "4"
        Assert.Equal("", Box("Participant").Text & Box("Company").Text)

        ' Entering the box selects its text: one character, all of "4".
        Raise(Box("Seat"), "OnEnter")
        Assert.Equal(1, Box("Seat").SelectionLength)
    End Sub

    <Fact>
    Public Sub PrintFilePrintsTheReport()
        ' Before Initialize there is no file, so Print shows a message.
        Assert.Equal({"File does not exist."}, Click("Print", "OK"))

        Click("Initialize", "Yes", "OK")
        Add("1", "Ann Lee", "Acme")
        Dim page = Printed(AddressOf Find(Of Button)(_form, "PrintButton").PerformClick)
        Assert.Contains("Seminar Participant Report", page)
        Assert.Matches(" 1 +Ann Lee +Acme", page)
        ' (?s) lets the dot cross lines; the report must show a line starting " 2" and a later one
        ' starting "20", so the blank seats are listed too, numbered in a two-character column.
        Assert.Matches("(?s)\n 2\s.*\n20\s", page)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Click("Exit")
        Assert.True(_form.IsDisposed)
    End Sub

End Class
