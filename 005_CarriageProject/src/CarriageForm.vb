Imports System.IO

Public Class CarriageForm

    Private PrintedLines As Integer    'report lines printed on the pages before this one

    <System.STAThread()> Public Overloads Shared Sub Main()
        System.Windows.Forms.Application.Run(New CarriageForm)
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Close()
    End Sub

    Private Sub SelectText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox.Enter, PriceTextBox.Enter
        'This method is the event handler for the Enter event of both the
        'event name text box and the price text box. It lets the user change
        'focus by using the tab and shift tab keys without needing to use
        'the mouse or clear the highlighting.

        Dim Box As TextBox

        ' This cast holds because only text boxes are wired to this handler.
        Box = CType(sender, TextBox)

        Box.SelectAll()
    End Sub

    Private Sub CarriageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This method handles the file processing, which includes opening a new file.
        'If an existing file, preview.txt, is already present, this sub overwrites it,
        'so it is important to inform the user.

        Dim Response As Integer
        Dim Writer As IO.StreamWriter

        ' The form is shown first so the dialog appears over it and not on its own during Load.
        Me.Show()
        ' Button2 (No) is the default, so pressing Enter keeps the existing report.
        Response = MessageBox.Show("Create new file?", "Carriage House", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
            MessageBoxDefaultButton.Button2)

        If Response = DialogResult.Yes Then
            ' CreateText empties an existing preview.txt, which starts a new report.
            Writer = IO.File.CreateText("preview.txt")
            Writer.Close()
        End If

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        'This method opens the output file and adds the data that the user has entered
        'to the existing list. Strings are formatted for readability as appropriate.
        'The StreamWriter variable, Writer, is declared separately. This is consistent with
        '.NET syntax and helps avoid too many line continuations.
        Dim Writer As IO.StreamWriter
        Dim Item, Cost, EventDate As String

        Item = NameTextBox.Text
        Cost = Format(PriceTextBox.Text, "standard")
        EventDate = EventDateTimePicker.Text
        ' AppendText creates the file if it is missing, so adding works even after answering No.
        Writer = IO.File.AppendText("preview.txt")
        ' The widths 30 and 34 match the print header, where "Event" plus 25 spaces is 30
        ' characters and "Date" plus 30 spaces is 34. Padding never cuts text, so a name over 30
        ' characters pushes the later columns right.
        Writer.WriteLine(Item.PadRight(30) & EventDate.PadRight(34) & Cost.PadLeft(5))
        Writer.Close()

        NameTextBox.Text = ""
        PriceTextBox.Text = ""
        NameTextBox.Focus()

    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        'Check that a file exists with a valid report. If so, then it is ready to print
        'and the user may do so. Otherwise, display a message.

        If IO.File.Exists("preview.txt") Then
            PrintedLines = 0
            ReportPrintDocument.Print()
        Else
            MessageBox.Show("File does not exist.", "Carriage House", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ReportPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles ReportPrintDocument.PrintPage

        'Print the report. This consists of a header and the text in the file.

        Dim X, Y As Integer
        Dim Reader As IO.StreamReader
        Dim Line As String
        Dim TitleFont As New Font("courier new", 12)
        Dim ReportFont As New Font("courier new", 10)

        'Format the title and set margin.
        e.Graphics.DrawString("Carriage House Special Events Report", _
            TitleFont, Brushes.Black, 10, 10)

        e.Graphics.DrawString("", ReportFont, Brushes.Black, 10, 25)
        ' These header columns only line up with the report lines because Courier New gives every
        ' character the same width.
        e.Graphics.DrawString("Event" & Space(25) & "Date" & Space(30) _
            & "Price", ReportFont, Brushes.Black, 10, 40)
        e.Graphics.DrawString("-----" & Space(25) & "----" & Space(30) _
            & "-----", ReportFont, Brushes.Black, 10, 55)

        Reader = IO.File.OpenText("preview.txt")
        For Count As Integer = 1 To PrintedLines    'skip the lines printed on earlier pages
            Reader.ReadLine()
        Next
        X = 10
        ' Lines start below the dashes at 55 and step down by 15. Those that pass the bottom
        ' margin go on the next page, under the same header.
        Y = 70

        Do While Reader.Peek <> -1 And Y + 15 <= e.MarginBounds.Bottom
            Line = Reader.ReadLine
            e.Graphics.DrawString(Line, ReportFont, _
                Brushes.Black, X, Y)
            Y = Y + 15
            PrintedLines = PrintedLines + 1
        Loop
        e.HasMorePages = Reader.Peek <> -1

        Reader.Close()
        TitleFont.Dispose()
        ReportFont.Dispose()

    End Sub
End Class
