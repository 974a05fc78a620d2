''' <summary>
''' View or update results (TabPage3, numbers.txt) and check results (TabPage5).
''' </summary>
Public Class ResultPagesTests
    Implements IDisposable

    ''' <summary>
    ''' _form is ReadOnly, yet it is set in New through the ByRef parameter of Ui.Start, which a
    ''' constructor may do.
    ''' </summary>
    Private ReadOnly _form As Six49.Form1
    Private ReadOnly _dialogs As Ui
    Private ReadOnly _numbers As String = Path.Combine(Ui.Folder, "numbers.txt")

    Public Sub New()
        ' Every test starts from the same three lines and with no myTEMPFile.txt, so the Update
        ' tests cannot see a copy left by another test.
        File.WriteAllLines(_numbers, {"1,3,12,25,33,41", "2,5,9,18,27,44", "3,7,14,22,35,48"})
        File.Delete(Path.Combine(Ui.Folder, "myTEMPFile.txt"))
        _dialogs = Ui.Start(_form)
    End Sub

    ''' <summary>
    ''' This closes the form and stops the dialog timer for the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _dialogs.Dispose()
    End Sub

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal row As Integer) As String
        ' It joins the row's formatted cell values with spaces; for example, the second line of
        ' numbers.txt gives "2 5 9 18 27 44".
        Return String.Join(" ", grid.Rows(row).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))
    End Function

    ''' <summary>
    ''' It writes the lines to a fixed temp file and returns that path, for a Choose reply to enter.
    ''' </summary>
    Private Shared Function Picked(ByVal lines As String()) As String
        Dim file = Path.Combine(Path.GetTempPath(), "six49-picked.txt")
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Private Sub ShowNumbers()
        ' The menu item opens the page, and the page's button loads the file; DoEvents runs the
        ' queued window messages before the checks.
        _form.DropDown2Item1.PerformClick()
        _form.PageButton4.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ShowLoadsTheNumbersWithTheirCountAndDate()
        ShowNumbers()
        Assert.Same(_form.TabPage3, _form.MainTabControl.SelectedTab)
        Assert.Equal(3, _form.DataGridView3.Rows.Count)
        Assert.Equal("2 5 9 18 27 44", Cells(_form.DataGridView3, 1))
        ' The row headers number the lines from 1 with a "#", so the second row reads "#2".
        Assert.Equal("#2", _form.DataGridView3.Rows(1).HeaderCell.Value)
        Assert.Equal("3", _form.PageLabel15.Text)
        ' The label shows the file's last write time, not today, in the "dddd, MMMM dd, yyyy" form
        ' of the current culture.
        Assert.Equal(File.GetLastWriteTime(_numbers).ToString("dddd, MMMM dd, yyyy"), _form.PageLabel16.Text)
    End Sub

    <Fact>
    Public Sub AddPutsAZeroRowOnTop()
        ShowNumbers()
        _form.PageButton3.PerformClick()
        Assert.Equal(4, _form.DataGridView3.Rows.Count)
        ' The new row goes on top as row 0, pushing the three file lines down, so the count
        ' becomes 4.
        Assert.Equal("0 0 0 0 0 0", Cells(_form.DataGridView3, 0))
        ' Add opens exactly one message, which the default OK answers.
        Assert.Single(_dialogs.Seen)
    End Sub

    ' After a yes, the picked file replaces numbers.txt and is shown.
    <Fact>
    Public Sub ImportReplacesTheNumbersWithThePickedFile()
        ShowNumbers()
        Dim lines = {"9,1,2,3,4,5", "8,6,7,8,9,10"}
        ' The replies go in order: Yes to the confirmation, then the picked file in the open
        ' dialog.
        _dialogs.Expect(Ui.Press("Yes"), Ui.Choose(Picked(lines)))
        _form.PageButton2.PerformClick()
        ' numbers.txt now holds only the picked lines, and its three earlier lines are gone.
        Assert.Equal(lines, File.ReadAllLines(_numbers))
        Assert.Equal(2, _form.DataGridView3.Rows.Count)
        Assert.Equal("8 6 7 8 9 10", Cells(_form.DataGridView3, 1))
        Assert.Equal("2", _form.PageLabel15.Text)
    End Sub

    <Fact>
    Public Sub UpdateWritesTheGridToTheWorkFile()
        ShowNumbers()
        _form.PageButton1.PerformClick()
        ' Nothing was edited, so the work file matches numbers.txt line for line, and
        ' frequency.txt is not written.
        Assert.Equal(File.ReadAllLines(_numbers), File.ReadAllLines(Path.Combine(Ui.Folder, "myTEMPFile.txt")))
        Assert.False(File.Exists(Path.Combine(Ui.Folder, "frequency.txt")))
        Assert.Equal("3", _form.PageLabel15.Text)
        ' After Update the label shows today in the "dd MMMM yyyy" form, not the file's date.
        Assert.Equal(Date.Now.ToString("dd MMMM yyyy"), _form.PageLabel16.Text)
    End Sub

    ' A cell emptied in the grid holds DBNull, and is written as an empty field whichever row is current.
    <Fact>
    Public Sub UpdateWritesAnEmptiedCellAsAnEmptyField()
        ShowNumbers()
        ' Row 2, cell 2 is the 14 of "3,7,14,22,35,48".
        _form.DataGridView3.Rows(2).Cells(2).Value = DBNull.Value
        _form.PageButton1.PerformClick()
        Assert.Equal("3,7,,22,35,48", File.ReadAllLines(Path.Combine(Ui.Folder, "myTEMPFile.txt"))(2))
        ' Exactly one dialog opens, and its text ends with this export message.
        Assert.EndsWith("Export DataGridView: -1175626463", Assert.Single(_dialogs.Seen))
    End Sub

    ' Picks 1 to 6 with bonus 7 against draws that match 0, 2, 2+bonus, 3, 4+bonus, 5 and 6.
    Private Sub LoadDraws()
        ' The menu item opens the check page, and the link then opens a file dialog, which the
        ' queued Choose answers with the seven draws.
        _form.DropDown1Item4.PerformClick()
        _dialogs.Expect(Ui.Choose(Picked({"1,2,10,11,12,13", "1,2,7,11,12,13", "1,2,3,20,21,22", "1,2,3,4,7,30",
                                          "1,2,3,4,5,40", "1,2,3,4,5,6", "20,21,22,23,24,25"})))
        Dim link = _form.LinkLabel1
        ' OnLinkClicked is protected, so it is called by reflection with the first link, raising
        ' LinkClicked as a real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
        ' InputBox07 down to InputBox02 receive 1 to 6 in that order, and InputBox01 holds the
        ' bonus.
        For Each pick In {_form.InputBox07, _form.InputBox06, _form.InputBox05, _form.InputBox04, _form.InputBox03, _form.InputBox02}.Select(Function(box, i) (box, i))
            pick.box.Text = (pick.i + 1).ToString()
        Next
        _form.InputBox01.Text = "7"
    End Sub

    ''' <summary>
    ''' The nine tally boxes, InputBox08 to InputBox16, joined with spaces in that order.
    ''' </summary>
    Private Function Tallies() As String
        Return String.Join(" ", {_form.InputBox08, _form.InputBox09, _form.InputBox10, _form.InputBox11, _form.InputBox12,
                                 _form.InputBox13, _form.InputBox14, _form.InputBox15, _form.InputBox16}.Select(Function(box) box.Text))
    End Function

    <Fact>
    Public Sub TheLinkLoadsTheDrawsWithTheFileDate()
        LoadDraws()
        Assert.Same(_form.TabPage5, _form.MainTabControl.SelectedTab)
        Assert.Equal(7, _form.DataGridView4.Rows.Count)
        ' This grid's row headers hold bare numbers from 1, with no "#".
        Assert.Equal("1", _form.DataGridView4.Rows(0).HeaderCell.Value)
        ' The label shows today because LoadDraws has just written the picked file.
        Assert.Equal(Date.Today.ToString("dd MMMM yyyy"), _form.InfoLabel1.Text)
        Assert.Contains(_dialogs.Seen, Function(s) s.EndsWith("Import Completed"))
    End Sub

    ' The tallies for 2 to 6 matches, with and without the bonus: 2, 2+b, 3, 3+b, 4, 4+b, 5, 5+b, 6.
    <Fact>
    Public Sub TheCheckCountsTheDrawsByMatches()
        LoadDraws()
        _form.SubmitButton.PerformClick()
        ' A draw holding the bonus counts in both its plain and its bonus tally: "1,2,7,…" adds to
        ' both 2 and 2+b, and "1,2,3,4,7,30" adds to both 4 and 4+b, so 2 reads 2 and 4 reads 1.
        Assert.Equal("2 1 1 0 1 1 1 0 1", Tallies())
    End Sub

    ' A bonus equal to a pick is taken out after a yes, so no draw counts a bonus.
    <Fact>
    Public Sub ABonusAmongThePicksIsDroppedOnYes()
        LoadDraws()
        _form.InputBox01.Text = "6"
        _dialogs.Expect(Ui.Press("Yes"))
        _form.SubmitButton.PerformClick()
        Assert.Equal("0", _form.InputBox01.Text)
        ' The bonus 6 equals the pick in InputBox02; once the bonus box reads 0, the 7s no longer
        ' count, so 2+b and 4+b fall to 0 while the plain tallies stay.
        Assert.Equal("2 0 1 0 1 0 1 0 1", Tallies())
    End Sub

    ' No draws, then a pick out of range, are refused with their messages.
    <Fact>
    Public Sub TheCheckRefusesNoDrawsAndPicksOutOfRange()
        ' Submitting with no draws loaded gives "No data to read "; the out-of-range pick later
        ' gives the other message.
        _form.DropDown1Item4.PerformClick()
        _form.SubmitButton.PerformClick()
        LoadDraws()
        _form.InputBox04.Text = "50"
        _form.SubmitButton.PerformClick()
        ' InputBox08 is still empty, which shows that neither refused check filled the tallies.
        Assert.Equal("", _form.InputBox08.Text)
        Assert.Contains(_dialogs.Seen, Function(s) s.EndsWith("No data to read "))
        Assert.Contains(_dialogs.Seen, Function(s) s.Contains("You did not enter the last drawn numbers"))
    End Sub
End Class
