''' <summary>
''' The File, History and Help menus, the results grid's context menu and the presets of TextBox1.
''' </summary>
Public Class MenuTests
    Inherits WizardWalk

    ''' <summary>
    ''' This is a fixed path in the temp folder, and the Save test deletes it first, so a file left
    ''' by an earlier run cannot satisfy the check.
    ''' </summary>
    Private Shared ReadOnly Picked As String = Path.Combine(Path.GetTempPath(), "six49-results.txt")

    <Fact>
    Public Sub SaveWritesTheResultsToThePickedFile()
        ShowResults()
        File.Delete(Picked)
        ' This reply types Picked into the save dialog and presses Save; without it, the dialog
        ' would get the default OK reply.
        _dialogs.Expect(Ui.Choose(Picked))
        _form.DropDown1Item2.PerformClick()
        ' The file holds exactly one line, the row that ShowResults put in the grid, with commas
        ' where A has spaces.
        Assert.Equal({A.Replace(" ", ",")}, File.ReadAllLines(Picked))
    End Sub

    ' Results that are all past winners leave an empty grid, which Save refuses.
    <Fact>
    Public Sub SaveRefusesAnEmptyGrid()
        ' These lines must be written before ShowResults runs, because they are what turn every
        ' result into a past winner.
        File.WriteAllLines(Path.Combine(Ui.Folder, "NUMBER.TXT"), {"2,8,14,20,28,39", "1,6,12,18,36,38"})
        ShowResults()
        _form.DropDown1Item2.PerformClick()
        ' Seen must hold only this entry, in the form title, colon, text; no reply is queued
        ' because the message is answered with the default OK.
        Assert.Equal({"-1175621039 - No data: There is no data to save. Please load data to save!"}, _dialogs.Seen)
    End Sub

    <Fact>
    Public Sub ExportWritesFrequencyAndItsCopy()
        ShowResults()
        ' Export writes both files in the program folder, and each holds only the shown row.
        _form.DropDown1Item5.PerformClick()
        Assert.Equal({A.Replace(" ", ",")}, File.ReadAllLines(Path.Combine(Ui.Folder, "frequency.txt")))
        Assert.Equal({A.Replace(" ", ",")}, File.ReadAllLines(Path.Combine(Ui.Folder, "myTEMPFile.txt")))
    End Sub

    <Fact>
    Public Sub ExportRefusesAnEmptyGrid()
        ' No ShowResults call comes first, so the grid is empty; Single requires exactly one
        ' message ending with this text.
        _form.DropDown1Item5.PerformClick()
        Assert.Single(_dialogs.Seen, Function(s) s.EndsWith("There is no data to copy. Please load data to copy!"))
    End Sub

    ' The printed page, as the PDF printer writes it, holds the column names and the row.
    <Fact>
    Public Sub PrintSendsTheResultsToThePrinter()
        ' The test relies on a PDF printer that writes into the user's PDF folder; the files
        ' already there are recorded so that only a new one counts.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder), {})
        ShowResults()
        _form.DropDown1Item3.PerformClick()
        Dim pdf As String = Nothing
        ' It polls up to 60 times at 500 ms (about 30 s) for a new, non-empty PDF, because
        ' printing finishes after the click returns.
        For attempt = 1 To 60
            pdf = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault(), Nothing)
            If pdf IsNot Nothing AndAlso New FileInfo(pdf).Length > 0 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(pdf)
        Threading.Thread.Sleep(500)
        ' With "-" as the output, pdftotext prints the page text to standard output, which is read
        ' to the end.
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", $"""{pdf}"" -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("-1175622921", text)
        Assert.Contains("39", text)
    End Sub

    ' Select all, then copy: the row goes to the clipboard; with nothing selected, the message.
    <Fact>
    Public Sub TheGridMenuSelectsAndCopiesTheRows()
        ' Copy is pressed once with the grid still empty, which gives the first message; then the
        ' results are shown, all are selected, and Copy gives the second.
        _form.MenuItem02.PerformClick()
        ShowResults()
        _form.MenuItem01.PerformClick()
        _form.MenuItem02.PerformClick()
        ' The clipboard holds the row with tabs between its cells; Trim drops any whitespace
        ' around it.
        Assert.Equal(A.Replace(" ", vbTab), Clipboard.GetText().Trim())
        Assert.EndsWith("No DataGrid rows selected to copy to Clipboard!", _dialogs.Seen(0))
        Assert.EndsWith("Successfully copied to clipboard!", _dialogs.Seen(1))
    End Sub

    ' About runs the help viewer on the help file beside the program.
    <Fact>
    Public Sub AboutShowsTheHelpFile()
        ' About looks for the help file beside the program, so it is copied there from the test
        ' output folder, overwriting any earlier copy.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Six49ScanToolHelpFileV2.chm"), Path.Combine(Ui.Folder, "Six49ScanToolHelpFileV2.chm"), True)
        ' This walks up from the output folder to the first ancestor that holds
        ' stubs/help-viewer.sh.
        Dim root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(root.FullName, "stubs", "help-viewer.sh"))
            root = root.Parent
        End While
        Dim log = Path.GetTempFileName()
        ' MONO_HELP_VIEWER makes the help call run the script, and HELP_VIEWER_LOG names the log
        ' that the test reads back for the path the script was given.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Path.Combine(root.FullName, "stubs", "help-viewer.sh"))
        Environment.SetEnvironmentVariable("HELP_VIEWER_LOG", log)
        _form.DropDown3Item2.PerformClick()
        ' It waits up to 40 × 250 ms (10 s), because the viewer runs as a separate process.
        For attempt = 1 To 40
            If File.ReadAllText(log) <> "" Then Exit For
            Threading.Thread.Sleep(250)
        Next
        Assert.Equal(Path.Combine(Ui.Folder, "Six49ScanToolHelpFileV2.chm"), File.ReadAllText(log).Trim())
    End Sub

    ' EULA shows the licence message; Important shows changes.txt, or its message without one.
    <Fact>
    Public Sub TheHelpMessagesShowTheirTexts()
        ' The three clicks give three dialogs in order (EULA, Important with changes.txt,
        ' Important without it), and each is answered OK by default.
        _form.DropDown3Item3.PerformClick()
        File.WriteAllText(Path.Combine(Ui.Folder, "changes.txt"), "Checks sums from 21.")
        _form.DropDown3Item6.PerformClick()
        File.Delete(Path.Combine(Ui.Folder, "changes.txt"))
        _form.DropDown3Item6.PerformClick()
        Assert.Contains("for your Licence!", _dialogs.Seen(0))
        ' The file's text comes after a line break at the end of the message.
        Assert.EndsWith(vbNewLine & "Checks sums from 21.", _dialogs.Seen(1))
        Assert.EndsWith("Sorry, no changes currently available!", _dialogs.Seen(2))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        ' Exit must dispose the form, not merely hide it.
        _form.DropDown1Item6.PerformClick()
        Assert.True(_form.IsDisposed)
    End Sub

    ' The three History forms open; the two dialogs are closed by the test.
    <Fact>
    Public Sub TheHistoryItemsOpenTheirForms()
        ' frmStatistics is still visible after the click returns, so it is not modal; it stays in
        ' OpenForms until it is closed at the end.
        _form.MainStatisticsToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Six49.frmStatistics)().Single().Visible)
        Dim closed As New List(Of String)
        Dim close As Action(Of Form) = Sub(dialog)
                                           closed.Add(dialog.GetType().Name)
                                           dialog.Close()
                                       End Sub
        ' One reply is queued for each modal form; each records the form's type name and closes
        ' it, which lets the next click run.
        _dialogs.Expect(close, close)
        _form.KenoWinningNumbersStatisticsToolStripMenuItem.PerformClick()
        _form.ExchangeRateToolStripMenuItem.PerformClick()
        ' The order shows the KNWINNER form was opened and closed before the exchange-rate form.
        Assert.Equal({"frmKNWINNER", "frmExchangeRates"}, closed)
        Application.OpenForms.OfType(Of Six49.frmStatistics)().Single().Close()
    End Sub

    <Fact>
    Public Sub APresetFillsTextBox1AndIsCleared()
        ' Preset 8 is loaded, yet clearing a different preset, 3, still empties TextBox1.
        _form.LoadPreset8ToolStripMenuItem.PerformClick()
        Assert.Equal("-1175631604", _form.TextBox1.Text)
        _form.ClearPreset3ToolStripMenuItem.PerformClick()
        Assert.Equal("", _form.TextBox1.Text)
        Assert.Same(_form.PresetContextMenu, _form.TextBox1.ContextMenuStrip)
    End Sub
End Class
