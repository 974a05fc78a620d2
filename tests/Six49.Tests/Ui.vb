Imports System.Reflection

''' <summary>
''' Starts Form1 as the program does, and answers the dialogs that a job opens: a modal dialog
''' blocks the test's thread in its own message loop, where a timer on that thread still ticks.
''' </summary>
Public Class Ui
    Implements IDisposable

    ' What each dialog showed, as "title: text", in the order they opened.
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly _replies As New Queue(Of Action(Of Form))
    Private WithEvents _timer As New Timer With {.Interval = 20}
    Private _form As Form

    Public Shared ReadOnly Property Folder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Creates and shows Form1, as the program's start does, with the given replies queued; disposing closes it.</summary>
    Public Shared Function Start(ByRef form As Six49.Form1, ByVal ParamArray replies As Action(Of Form)()) As Ui
        Dim started As New Ui(replies)
        form = New Six49.Form1()
        started._form = form
        form.Show()
        Application.DoEvents()
        Return started
    End Function

    Public Sub New(ByVal ParamArray replies As Action(Of Form)())
        Expect(replies)
        _timer.Start()
    End Sub

    ''' <summary>Queues replies for the next dialogs; a dialog with none left is answered OK.</summary>
    Public Sub Expect(ByVal ParamArray replies As Action(Of Form)())
        For Each reply In replies
            _replies.Enqueue(reply)
        Next
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        _timer.Stop()
        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Seen.Add(dialog.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(dialog))))
        If _replies.Count > 0 Then _replies.Dequeue()(dialog) Else Press("OK")(dialog)
        _timer.Start()
    End Sub

    ''' <summary>A reply that presses the dialog's first button with one of these texts.</summary>
    Public Shared Function Press(ByVal ParamArray captions As String()) As Action(Of Form)
        Return Sub(dialog) Controls(dialog).OfType(Of Button)().First(Function(b) captions.Contains(b.Text.Replace("&", ""))).PerformClick()
    End Function

    ''' <summary>A reply that types this path into a file dialog and presses its Open or Save button.</summary>
    Public Shared Function Choose(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Controls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press("Open", "Save")(dialog)
               End Sub
    End Function

    Private Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>Reads one of the form's private tables.</summary>
    Public Shared Function Table(ByVal form As Six49.Form1, ByVal name As String) As DataTable
        Return CType(GetType(Six49.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), DataTable)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _form?.Close()
        _timer.Dispose()
    End Sub
End Class
