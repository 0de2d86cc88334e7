Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a temporary working folder, opens the program's real form, and answers
''' the dialogs that the form opens as a user would.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly _home As String = Directory.GetCurrentDirectory()
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _forms As New List(Of Form)

    Protected Sub New()
        Directory.CreateDirectory(_folder)
        Directory.SetCurrentDirectory(_folder)
    End Sub

    ''' <summary>What the dialogs showed while the last form opened.</summary>
    Protected Shown As List(Of String)

    Protected Function Open(Of T As {Form, New})(ParamArray answers() As String) As T
        Dim form As New T()
        _forms.Add(form)
        Shown = Answer(AddressOf form.Show, answers)
        Return form
    End Function

    Protected Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Raises a control's protected event method, such as OnClick or OnEnter.</summary>
    Protected Shared Sub Raise(control As Control, method As String)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action while answering, in turn, each dialog that it opens: an answer names the
    ''' button to click, or "=text" types text into the dialog's box and clicks OK. Returns what
    ''' each dialog showed: a message box its message, an input box the text it offered. A
    ''' dialog that no answer is left for is closed, and what it showed is returned all the same.

    ''' </summary>
    Protected Shared Function Answer(action As Action, ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not seen.Contains(f))
                If dialog Is Nothing Then Return
                seen.Add(dialog)
                Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Dim box = Controls(Of TextBox)(dialog).FirstOrDefault()
                shown.Add(If(message IsNot Nothing, CStr(message.GetValue(dialog)), box?.Text))
                Dim reply = If(pending.Count > 0, pending.Dequeue(), "unexpected")
                If reply.StartsWith("=") Then
                    box.Text = reply.Substring(1)
                    reply = "OK"
                End If
                Dim button = Controls(Of Button)(dialog).FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply)
                If button Is Nothing Then dialog.Close() Else button.PerformClick()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(pending)
        Return shown
    End Function

    ''' <summary>
    ''' Runs the action, which prints to the default printer (CUPS-PDF), and returns the text of
    ''' the page that lands in ~/PDF.
    ''' </summary>
    Protected Shared Function Printed(action As Action) As String
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        WaitForPrinter()
        Dim start = Date.UtcNow.AddSeconds(-1)
        Assert.Empty(Answer(action))
        WaitForPrinter()
        Dim pdf = New DirectoryInfo(folder).GetFiles("*.pdf").Where(Function(f) f.LastWriteTimeUtc > start).OrderBy(Function(f) f.LastWriteTimeUtc).Last()
        Return Run("pdftotext", "-layout """ & pdf.FullName & """ -")
    End Function

    Private Shared Sub WaitForPrinter()
        For i = 1 To 300
            If Run("lpstat", "-o") = "" Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("The printer did not finish its jobs")
    End Sub

    Private Shared Function Run(command As String, arguments As String) As String
        Using program = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return program.StandardOutput.ReadToEnd()
        End Using
    End Function

    Private Shared Function Controls(Of T As Control)(parent As Control) As IEnumerable(Of T)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) Controls(Of T)(c).Concat(If(TypeOf c Is T, {CType(c, T)}, {})))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In _forms
            form.Dispose()
        Next
        Directory.SetCurrentDirectory(_home)
        Directory.Delete(_folder, True)
    End Sub

End Class
