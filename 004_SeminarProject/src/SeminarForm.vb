Public Class SeminarForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Seminar Program

    'Associated form file is SeminarForm.vb

    'This program maintains and prints a sequential seminar file.  This file contains a
    'preset number of participant records.  Each record contains three fields: a seat
    'number, a participant name, and a company name.

    'COMMENTARY AND RATIONALE
    '------------------------
    'An initialize button is used so that the records can be initialized when the program
    'is first used, and whenever another seminar is planned.  When a seminar does not sell
    'out all of the seats, a print button is used at the end of the seminar for printing
    'the participant information.  The preview.data file stores the information for an
    'running program.

    'In file processing, all records are physically packed together.  This physical packing
    'necessitates the use of the Len statement to compute the size of a record.  Plan to use
    'the Len statement in all of your future File Input/Output programs.
    Structure ParticipantStruc
        'fixed length string to approximate field size four more than the desired display widths

        <VBFixedStringAttribute(20)> Public strParticipant As String

        <VBFixedStringAttribute(15)> Public strCompany As String

    End Structure

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        'Exit the program.

        Close()

    End Sub

    Private Sub SelectText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeatTextBox.Enter,
        ParticipantTextBox.Enter, CompanyTextBox.Enter

        'Select the text in the selected text box.

        Dim txt As TextBox
        ' This handler is only wired to text box Enter events, and the cast fails for any other
        ' sender.
        txt = CType(sender, TextBox)
        txt.SelectAll()

    End Sub

    ''' <summary>
    ''' Changing the seat clears the name and company, so the seat must be typed before them.
    ''' Clearing the seat in RemoveButton_Click also runs this.
    ''' </summary>
    Private Sub SeatTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeatTextBox.TextChanged

        'Clear the participant and company information from the form when the seat number is changed.

        ParticipantTextBox.Text = ""
        CompanyTextBox.Text = ""

    End Sub

    Private Sub InitializeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitializeButton.Click

        'Initialize the seminar file.

        Dim Reply As Integer    'integer reply to msgbox

        ' Button2 (No) is the default, so pressing Enter does not wipe the file.
        Reply = MessageBox.Show("Initialize the file?", "Seminar Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If Reply = DialogResult.No Then     'check reply
            MessageBox.Show("File was not initialized", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else    'initialize file
            Dim Count As Integer    'loop counter
            Dim Participant As ParticipantStruc  'fixed length string

            ' These widths match the fixed string sizes of 20 and 15, so a blank record fills the
            ' whole slot.
            Participant.strParticipant = Space(4 + 16)
            Participant.strCompany = Space(4 + 11)

            ' Record length is Len of the structure, 20 + 15 = 35, so seat n is stored (n - 1) *
            ' 35 bytes into the file; seat 3 starts 70 bytes in. Every open must use this same
            ' length, or seats will be read from the wrong place.
            FileOpen(1, "preview.data", OpenMode.Random, _
                OpenAccess.ReadWrite, OpenShare.Shared, Len(Participant))    'open

            'put loop for each record
            For Count = 1 To 20
                FilePut(1, Participant, Count)  'resets each record to blanks
            Next Count

            ' File number 1 is closed before each handler returns so the next handler can open it
            ' again.
            FileClose(1)

            MessageBox.Show("File was initialized", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' AddButton is the form's AcceptButton, so Enter in any text box writes the record.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        'Add or change the information in the file.

        Dim Seat As Integer             'integer; gets number of variable type(cast as integer)
        Dim Participant As ParticipantStruc      'fixed length string

        ' Val reads only the leading digits and gives 0 for non-numeric text, so "7b" becomes seat
        ' 7 and "abc" fails the range check. CInt rounds fractions, so "20.6" becomes 21 and is
        ' rejected.
        Seat = CInt(Val(SeatTextBox.Text))

        If Seat > 0 And Seat < 21 Then      'find valid Seat number
            Participant.strParticipant = ParticipantTextBox.Text    'put name in variable
            Participant.strCompany = CompanyTextBox.Text    'put company in variable

            FileOpen(1, "preview.data", OpenMode.Random, _
                OpenAccess.ReadWrite, OpenShare.Shared, Len(Participant))    'open
            ' Fixed-length fields are padded with spaces or cut to 20 and 15 characters when
            ' written, so longer names are truncated.
            FilePut(1, Participant, Seat)   'add names
            FileClose(1)
        Else    'invalid
            MessageBox.Show("The seat number must be from 1 through 20.", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        SeatTextBox.Focus()

    End Sub

    Private Sub DisplayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayButton.Click

        'Display the requested information on the form.

        Dim Seat As Integer         'integer; gets number of variable type(cast as integer)
        Dim Participant As ParticipantStruc  'fixed length string

        Seat = CInt(Val(SeatTextBox.Text))

        If Seat > 0 And Seat < 21 Then  'find valid number
            FileOpen(1, "preview.data", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Participant))    'open

            FileGet(1, Participant, Seat)   'get info; displays names

            ' RTrim strips the padding spaces, and gives "" for a field that a seat never written
            ' leaves empty, so a blank record shows as empty boxes.
            ParticipantTextBox.Text = RTrim(Participant.strParticipant)    'trim white space
            CompanyTextBox.Text = RTrim(Participant.strCompany)    'trim white space
            FileClose(1)
        Else    'invalid
            MessageBox.Show("The seat number must be from 1 through 20.", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        SeatTextBox.Focus()

    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click

        'Remove an item from the file.

        Dim Seat As Integer             'integer; gets number of variable type
        Dim Participant As ParticipantStruc  'fixed length string

        Seat = CInt(Val(SeatTextBox.Text))

        If Seat > 0 And Seat < 21 Then  'find a valid number
            FileOpen(1, "preview.data", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Participant))    'open

            Participant.strParticipant = Space(4 + 16)  'reset; put blanks into the string
            Participant.strCompany = Space(4 + 11)  'reset; put blanks into the string

            FilePut(1, Participant, Seat)   'write blank record; remove name

            FileClose(1)
        Else    'invalid
            MessageBox.Show("The seat number must be from 1 through 20.", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        'Clear the form.
        SeatTextBox.Text = ""
        ParticipantTextBox.Text = ""
        CompanyTextBox.Text = ""
        SeatTextBox.Focus()

    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        'Print the seminar participant information.

        ' Opening the file in Random mode creates it if it is missing, so existence is checked
        ' before printing.
        If System.IO.File.Exists("preview.data") Then    'if file exists then
            SeminarPrintDocument.Print()             'print
        Else    'else
            MessageBox.Show("File does not exist.", "Seminar Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

    End Sub

    Private Sub SeminarPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles SeminarPrintDocument.PrintPage

        'Print the seminar participant information on the report.

        Dim Seat As Integer         'integer
        Dim XCoordinate As Integer  'integer to hold x coordinate
        Dim YCoordinate As Integer  'integer to hold y coordinate
        Dim StrReport As String     'print the record
        Dim RecRead As ParticipantStruc      'fixed string
        Dim ReportFont As New Font("courier new", 10, FontStyle.Regular)    'one font for the page

        XCoordinate = 10    'pixels from left
        YCoordinate = 20    'pixels from top

        'heading
        e.Graphics.DrawString("Seminar Participant Report", _
            ReportFont, _
            Brushes.Black, 200, 10)

        'access file
        FileOpen(1, "preview.data", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RecRead))   'open

        ' All 20 rows go on one page, since HasMorePages is never set. The last row lands at 20 +
        ' 20 * 15 = 320 pixels down.
        For Seat = 1 To 20  'loop for each record
            FileGet(1, RecRead, Seat)
            ' Fields come back at full fixed width, so with the monospaced font the columns line
            ' up. Each line is 2 + 10 + 20 + 10 + 15 = 57 characters.
            StrReport = Seat.ToString.PadLeft(2) + Space(10) + RecRead.strParticipant + Space(10) + RecRead.strCompany    'get report record
            YCoordinate = YCoordinate + 15  'increment 15 pixels

            e.Graphics.DrawString(StrReport, _
                ReportFont, _
                Brushes.Black, XCoordinate, YCoordinate)
        Next Seat

        FileClose(1)
        ReportFont.Dispose()

    End Sub

End Class
