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

    Protected Function Open(Of T As {Form, New})(ParamArray answers() As String) As T
        Dim form As New T()
        _forms.Add(form)
        Answer(AddressOf form.Show, answers)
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
    ''' each dialog showed: a message box its message, an input box the text it offered.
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
