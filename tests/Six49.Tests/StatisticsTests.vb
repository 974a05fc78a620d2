Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' History > Hot/cold numbers: the winning numbers on TabPage4, the counts of the two sequence
''' files in the four tables, and the two charts bound to them.
''' </summary>
Public Class StatisticsTests
    Implements IDisposable

    Private ReadOnly _form As Six49.Form1
    Private ReadOnly _dialogs As Ui
    Private ReadOnly _winners As String = Path.Combine(Ui.Folder, "NUMBER.TXT")

    ' Six numbers a line, 1 to 48 in order, then the extra lines given.
    Private Shared Sub WriteSequence(ByVal name As String, ByVal ParamArray extra As String())
        File.WriteAllLines(Path.Combine(Ui.Folder, name),
            Enumerable.Range(0, 8).Select(Function(i) String.Join(",", Enumerable.Range(i * 6 + 1, 6))).Concat(extra))
    End Sub

    Public Sub New()
        File.WriteAllLines(_winners, Enumerable.Range(1, 55).Select(Function(i) $"{i Mod 40 + 1},41,42,43,44,45"))
        ' File one: 9 draws, 1 to 5 twice. File two: 10 draws, 1 to 6 and 10, 20, 30, 40, 45 twice.
        WriteSequence("6_Days_Shingle_50.seq", "49,1,2,3,4,5")
        WriteSequence("12_Days_Shingle_50.seq", "49,10,20,30,40,45", "1,2,3,4,5,6")
        _dialogs = Ui.Start(_form)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _dialogs.Dispose()
    End Sub

    Private Function Row(ByVal table As String, ByVal index As Integer) As String
        Return String.Join(" ", Ui.Table(_form, table).Rows(index).ItemArray.Select(Function(v) Math.Round(CDbl(v), 2)))
    End Function

    Private Shared Function Points(ByVal series As Series) As String
        Return String.Join(" ", series.Points.Select(Function(p) $"{p.XValue}:{Math.Round(p.YValues(0), 2)}").Take(2))
    End Function

    <Fact>
    Public Sub HotColdFillsTheTablesAndCharts()
        _form.DropDown2Item2.PerformClick()
        Assert.Same(_form.TabPage4, _form.MainTabControl.SelectedTab)
        Assert.Equal(55, Ui.Table(_form, "_winningNumbersTable").Rows.Count)
        Assert.Same(Ui.Table(_form, "_winningNumbersTable"), _form.DataGridView2.DataSource)
        Assert.Equal(Enumerable.Range(1, 50).Select(Function(i) $"{i Mod 40 + 1},41,42,43,44,45"), File.ReadAllLines(_winners))
        Assert.False(File.Exists(Path.Combine(Ui.Folder, "NUMBER_1.TXT")))
        ' Number, share of the draws, and the rounded gap between its draws.
        Assert.Equal(25, Ui.Table(_form, "_firstLineTable").Rows.Count)
        Assert.Equal("1 22.22 4", Row("_firstLineTable", 0))
        Assert.Equal("6 11.11 9", Row("_firstLineTable", 5))
        Assert.Equal("49 11.11 9", Row("_secondLineTable", 23))
        Assert.Equal("6 20 5", Row("_firstColumnTable", 5))
        Assert.Equal("26 10 10", Row("_secondColumnTable", 0))
        Assert.Equal("1:22.22 2:22.22", Points(_form.Chart1.Series(0)))
        Assert.Equal("1:20 2:20", Points(_form.Chart1.Series(1)))
        Assert.Equal("26:11.11 27:11.11", Points(_form.Chart2.Series(0)))
        Assert.Equal(24, _form.Chart2.Series(1).Points.Count)
        Assert.Equal(50, _form.Chart2.ChartAreas(0).AxisX.Maximum)
        Assert.Empty(_dialogs.Seen)
    End Sub

    ' A number that neither file holds gets no share and, for its gap, the file's whole count of draws.
    <Fact>
    Public Sub ANumberNeverDrawnHasAllTheDrawsAsItsGap()
        WriteSequence("6_Days_Shingle_50.seq")
        WriteSequence("12_Days_Shingle_50.seq", "1,2,3,4,5,6")
        _form.DropDown2Item2.PerformClick()
        Assert.Equal("49 0 8", Row("_secondLineTable", 23))
        Assert.Equal("49 0 9", Row("_secondColumnTable", 23))
        Assert.Empty(_dialogs.Seen)
    End Sub

    ' Fewer than 50 winning lines are shown but not written back; the grid's own count is
    ' that of the lines.
    <Fact>
    Public Sub FewerThanFiftyWinnersAreNotWrittenBack()
        Dim lines = Enumerable.Range(1, 49).Select(Function(i) $"{i},41,42,43,44,45").ToArray()
        File.WriteAllLines(_winners, lines)
        _form.DropDown2Item2.PerformClick()
        Assert.Equal(49, _form.DataGridView2.Rows.Count)
        Assert.Equal(lines, File.ReadAllLines(_winners))
        Assert.Single(_dialogs.Seen, Function(s) s.Contains("At least 50 rows"))
        Assert.Equal(25, _form.Chart1.Series(0).Points.Count)
    End Sub

    ' Without the second file its tables stay empty, with its message.
    <Fact>
    Public Sub AMissingSequenceFileIsReported()
        File.Delete(Path.Combine(Ui.Folder, "12_Days_Shingle_50.seq"))
        _form.DropDown2Item2.PerformClick()
        Assert.Contains(_dialogs.Seen, Function(s) s.Contains("ReadShingle50 one of your file was MISSING"))
        Assert.Equal(0, Ui.Table(_form, "_firstColumnTable").Rows.Count)
        Assert.Equal(25, Ui.Table(_form, "_firstLineTable").Rows.Count)
    End Sub

    ' A line that does not convert is reported and left out of the count.
    <Fact>
    Public Sub ALineThatDoesNotConvertIsSkipped()
        WriteSequence("6_Days_Shingle_50.seq", "49,1,2,3,4,5", "a,b,c,d,e,f")
        _form.DropDown2Item2.PerformClick()
        Assert.Single(_dialogs.Seen, Function(s) s.Contains("ReadShingle25 Subroutine had problems"))
        Assert.Equal("1 22.22 4", Row("_firstLineTable", 0))
    End Sub
End Class
