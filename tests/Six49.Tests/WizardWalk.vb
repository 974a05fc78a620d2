''' <summary>
''' Starts Form1 with a combination file and past winners, and walks the scan wizard on TabPage2
''' through the real buttons and boxes. The combinations all add up to 111 but G.
''' </summary>
Public MustInherit Class WizardWalk
    Implements IDisposable

    Protected Const A = "2 8 14 20 28 39"      ' inside every band
    Protected Const B = "1 6 12 18 36 38"      ' inside every band, first number 1
    Protected Const C = "2 4 15 25 30 35"      ' second number below its band
    Protected Const D = "2 6 12 25 26 40"      ' 25 and 26 are consecutive
    Protected Const E = "2 8 14 20 29 38"      ' shares four numbers with A
    Protected Const F = "5 10 15 22 27 32"     ' holds 5
    Protected Const G = "1 2 3 4 5 6"          ' adds up to 21

    Protected ReadOnly _form As Six49.Form1
    Protected ReadOnly _dialogs As Ui

    Public Sub New()
        File.WriteAllLines(Ui.Folder & "-1175632830",
            {A, B, C, D, E, F, G}.Select(Function(line) line.Replace(" ", "-1175632796")))
        File.WriteAllLines(Path.Combine(Ui.Folder, "NUMBER.TXT"), {"1,6,12,18,36,38", "3,9,17,26,33,44"})
        _dialogs = Ui.Start(_form)
        _form.DropDown1Item1.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _dialogs.Dispose()
    End Sub

    Protected Function Rows(ByVal table As String) As String()
        Return Ui.Table(_form, table).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    Protected Sub SumStep(ByVal total As String)
        _form.OptionCheck17.Checked = True
        _form.ActionButton03.PerformClick()
        _form.RichTextBox1.Text = total
        _form.Button1.PerformClick()
    End Sub

    ' Sum 111, ball 5 (box CheckBox15) excluded, then the first number.
    Protected Sub FirstNumberStep(ByVal first As String)
        SumStep("111")
        _form.ActionButton05.PerformClick()
        _form.CheckBox15.Checked = True
        _form.ActionButton02.PerformClick()
        _form.ActionButton13.PerformClick()
        _form.RichTextBox2.Text = first
        _form.ActionButton01.PerformClick()
    End Sub

    ' Every first number, the bands, then no consecutive numbers.
    Protected Sub ConsecutiveStep()
        FirstNumberStep("0")
        _form.ActionButton08.PerformClick()
        _form.OptionCheck20.Checked = True
        _form.ActionButton10.PerformClick()
        _form.OptionCheck22.Checked = True
    End Sub

    ' Then the first overlap option.
    Protected Sub OverlapStep()
        ConsecutiveStep()
        _form.ActionButton11.PerformClick()
        _form.EnableCheckBox.Checked = True
    End Sub

    ' Then past winners are dropped and A is shown in the results grid.
    Protected Sub ShowResults()
        OverlapStep()
        _form.ActionButton15.PerformClick()
        _form.ActionButton14.PerformClick()
        Application.DoEvents()
    End Sub
End Class
