' Exports grid contents as comma-joined text lines, loads six-number rows from a comma-delimited
' file into _drawsTable, and counts how many loaded rows share two to six numbers with six entered
' values plus an extra value. The three export handlers use the same row-by-column loop: each cell
' becomes text, DBNull becomes empty, cells are joined by commas with none after the last column,
' and each row is written as one line. LoadDrawsFromCsv fills _drawsTable and binds it to
' DataGridView4. CountMatchesAgainstDraws checks DataGridView4 for rows but reads _drawsTable
' directly, so a load has to come before a count. The match counters are form fields that are
' reset at the start of each count and copied into InputBox08 to InputBox16 at the end.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Import"

    ''' <summary>
    ''' Writes DataGridView3 to frequency.txt, copies it to myTEMPFile.txt and deletes
    ''' frequency.txt, so only the copy remains. An empty grid returns with no message.
    ''' </summary>
    Private Sub ExportGridToFileAndCopy(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageButton1.Click
        ' Returning here happens before any file is opened, so frequency.txt and myTEMPFile.txt
        ' keep whatever they held before.
        If DataGridView3.Rows.Count < 1 Then
            Exit Sub
        End If
        Dim columnIndex, rowIndex As Integer
        columnIndex = 0
        rowIndex = 0
        Dim cellText As String 'holds cell value
        Dim lineText As String = String.Empty 'holds each line of text
        Try
            ' The False argument means an existing frequency.txt is overwritten rather than
            ' appended to; the path is in the startup folder, so the program needs write access
            ' there.
            Using writer As New StreamWriter(Application.StartupPath & "\frequency.txt", False)
                For rowIndex = 0 To DataGridView3.Rows.Count - 1
                    For columnIndex = 0 To DataGridView3.Columns.Count - 1
                        ' A DBNull value cannot be converted to String, so it is swapped for an
                        ' empty string; for a row with cells 3, DBNull and 17 the line becomes
                        ' "3,,17".
                        If Not TypeOf (DataGridView3.Rows(rowIndex).Cells(columnIndex).Value) Is DBNull Then
                            cellText = DataGridView3.Item(columnIndex, rowIndex).Value
                        Else
                            cellText = String.Empty
                        End If
                        ' Only the last column skips the trailing comma, so a six-column grid
                        ' gives five commas per line.
                        If columnIndex = DataGridView3.Columns.Count - 1 Then
                            lineText = lineText & cellText
                        Else
                            lineText = lineText & cellText & ","
                        End If
                    Next
                    writer.WriteLine(lineText)
                    ' The buffer is cleared after each write; without this, every line would also
                    ' repeat all earlier rows.
                    lineText = String.Empty
                Next
            End Using
            ' The Using block has already closed the writer at this point, so the file is complete
            ' when the message appears.
            MessageBox.Show(StringResolver.Lookup(-1175626463), Me.Text & " - " & "Export DataGridView", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Dim numberColor As Color = Color.Blue
            ' Each of these six columns must exist under this exact name, or the property access
            ' throws and the Catch below shows its message even though the file was already
            ' written.
            With DataGridView3
                .Columns("Sort_Number").DefaultCellStyle.ForeColor = numberColor
                .Columns("1st_Number").DefaultCellStyle.ForeColor = numberColor
                .Columns("2nd_Number").DefaultCellStyle.ForeColor = numberColor
                .Columns("3rd_Number").DefaultCellStyle.ForeColor = numberColor
                .Columns("4th_Number").DefaultCellStyle.ForeColor = numberColor
                .Columns("5th_Number").DefaultCellStyle.ForeColor = numberColor
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                ' NotSortable stops header clicks from reordering the rows, so the grid keeps the
                ' order in which the rows were written out.
                .Columns("Sort_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("1st_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("2nd_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("3rd_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("4th_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("5th_Number").SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns("Sort_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("1st_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("2nd_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("3rd_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("4th_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("5th_Number").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With
            ' PageLabel15 receives the row count as text, for example "12" for twelve rows.
            If DataGridView3.Rows.Count = 0 Then
                PageLabel15.Text = "0"
            Else
                PageLabel15.Text = DataGridView3.Rows.Count.ToString
            End If
            ' The format gives a two-digit day, the full month name in the current culture and a
            ' four-digit year.
            PageLabel16.Text = DateTime.Now.ToString("dd MMMM yyyy")
        Catch ex As Exception
            MessageBox.Show("Unable to create the file. Check that the file that you are trying to create is not open!", Me.Text & " - " & "Export DataGridView", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            FileClose(1)
        End Try
        ' This step runs after the Try whether the export succeeded or not, so any existing
        ' frequency.txt, including one left by an earlier run, is copied over myTEMPFile.txt and
        ' then deleted.
        Dim myFile As New FileInfo(Application.StartupPath & "\frequency.txt")
        If myFile.Exists Then
            myFile.CopyTo(Application.StartupPath & "\myTEMPFile.txt", True)
            myFile.Delete()
        End If
    End Sub

    ''' <summary>
    ''' CellFormatting fires for each cell as it is painted, so the header is set again and again.
    ''' RowIndex -1 belongs to the column header row and is skipped. Row index 0 gets "#1".
    ''' </summary>
    Private Sub FormatFirstGridRowHeader(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex >= 0 Then DataGridView3.Rows(e.RowIndex).HeaderCell.Value = "#" & (e.RowIndex + 1).ToString
    End Sub

    ''' <summary>
    ''' Uses the same line format as the other exports. Unlike ExportGridToFileAndCopy, an empty
    ''' ResultGrid produces a warning instead of returning silently.
    ''' </summary>
    Private Sub ExportGridWithSaveDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDown1Item2.Click
        If ResultGrid.Rows.Count < 1 Then
            MessageBox.Show("There is no data to save. Please load data to save!", Me.Text & " - " & "No data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            Dim columnIndex, rowIndex As Integer
            columnIndex = 0
            rowIndex = 0
            Dim cellText As String 'holds cell value
            Dim lineText As String = String.Empty 'holds each line of text

            Dim userFile As New SaveFileDialog
            userFile.Title = "Save the DataGridView data"
            userFile.Filter = "text files (*.txt)|*.txt|All files(*.*)|*.*"
            ' FilterIndex is 1-based, so 2 preselects the "All files" entry.
            userFile.FilterIndex = 2
            userFile.RestoreDirectory = True
            userFile.InitialDirectory = Application.StartupPath
            ' Cancelling leaves through the Else branch with no message. OpenFile opens the chosen
            ' file for writing and replaces what it held.
            If userFile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Using writer As New StreamWriter(userFile.OpenFile()) 'save the file
                    For rowIndex = 0 To ResultGrid.Rows.Count - 1
                        For columnIndex = 0 To ResultGrid.Columns.Count - 1
                            If Not TypeOf (ResultGrid.Rows(rowIndex).Cells(columnIndex).Value) Is DBNull Then
                                cellText = ResultGrid.Item(columnIndex, rowIndex).Value
                            Else
                                cellText = String.Empty
                            End If
                            If columnIndex = ResultGrid.Columns.Count - 1 Then
                                lineText = lineText & cellText
                            Else
                                lineText = lineText & cellText & ","
                            End If
                        Next
                        'now save the line to the file and clear the buffer line
                        writer.WriteLine(lineText)
                        lineText = String.Empty
                    Next
                End Using 'close the file
            Else
                Exit Sub
            End If
            ' This line is reached only when the dialog was confirmed and the writer finished
            ' without an exception.
            MessageBox.Show(StringResolver.Lookup(-1175627199), Me.Text & " - " & "Export DataGridView", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Unable to create the file. Check that the file that you are trying to create is not open!", Me.Text & " - " & "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub PrintResultGrid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDown1Item3.Click
        ' Printing is left entirely to PrintReport.Print, which receives the ResultGrid control
        ' itself.
        PrintReport.Print(ResultGrid)
    End Sub

    Private Sub ExportGridToFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDown1Item5.Click
        If ResultGrid.Rows.Count < 1 Then
            MessageBox.Show("There is no data to copy. Please load data to copy!", Me.Text & " - " & "No data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            Dim columnIndex, rowIndex As Integer
            columnIndex = 0
            rowIndex = 0
            Dim cellText As String 'holds cell value
            Dim lineText As String = String.Empty 'holds each line of text
            ' The single-argument StreamWriter constructor overwrites an existing frequency.txt in
            ' the startup folder.
            Using writer As New StreamWriter(Application.StartupPath & "\frequency.txt")
                For rowIndex = 0 To ResultGrid.Rows.Count - 1
                    For columnIndex = 0 To ResultGrid.Columns.Count - 1
                        If Not TypeOf (ResultGrid.Rows(rowIndex).Cells(columnIndex).Value) Is DBNull Then
                            cellText = ResultGrid.Item(columnIndex, rowIndex).Value
                        Else
                            cellText = String.Empty
                        End If
                        If columnIndex = ResultGrid.Columns.Count - 1 Then
                            lineText = lineText & cellText
                        Else
                            lineText = lineText & cellText & ","
                        End If
                    Next
                    writer.WriteLine(lineText)
                    lineText = String.Empty
                Next
            End Using
            ' Unlike ExportGridToFileAndCopy, this handler keeps frequency.txt after copying it
            ' over myTEMPFile.txt, so both files remain.
            Dim myFile As New FileInfo(Application.StartupPath & "\frequency.txt")
            If myFile.Exists Then
                myFile.CopyTo(Application.StartupPath & "\myTEMPFile.txt", True)
            End If
            MessageBox.Show(StringResolver.Lookup(-1175626969), Me.Text & "Export DataGridView", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Unable to create the file. Check that the file that you are trying to create is not open!", Me.Text & " - " & "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowCheckResultsPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDown1Item4.Click
        ' This only switches MainTabControl to TabPage5; nothing is computed here.
        MainTabControl.SelectedTab = TabPage5
    End Sub

    Private Sub LoadDrawsFromCsv(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The table is cleared before the dialog opens, so cancelling the dialog leaves
        ' _drawsTable empty.
        _drawsTable.Clear()
        Dim openDialog As New OpenFileDialog
        With openDialog
            .Title = "Choose Daily Frequency File"
            .InitialDirectory = Application.StartupPath
            .Filter = "text file (*.txt)|*.txt|All Files (*.*)|*.*"
            .AutoUpgradeEnabled = True
            .FilterIndex = 2
            .RestoreDirectory = True
        End With
        If openDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim drawsFile As New FileInfo(openDialog.FileName)
                If drawsFile.Exists Then
                    InfoLabel1.Text = drawsFile.LastWriteTime.Date.ToString("dd MMMM yyyy")
                    ' The FileIO.TextFieldParser splits on commas and trims each field, so " 7 ,
                    ' 12" yields "7" and "12".
                    Using parser As New FileIO.TextFieldParser(drawsFile.ToString)
                        With parser
                            .SetDelimiters(New [String]() {","})
                            .TrimWhiteSpace = True
                            Dim lineCount As Integer = 0
                            ' The Try inside the loop means a bad line shows a message and is
                            ' skipped while reading goes on, so a file with several bad lines
                            ' shows one message per line. Fields after the sixth are ignored:
                            ' "3,11,19,27,35,42,8" loads 3 to 42 and drops 8.
                            While Not parser.EndOfData
                                Try
                                    lineCount = lineCount + 1
                                    Dim fields As String() = parser.ReadFields()
                                    ' A line with fewer than six fields makes GetValue throw, and
                                    ' a non-numeric field fails the conversion to Integer; both go
                                    ' to the per-line Catch.
                                    Dim num1 As Integer = fields.GetValue(0)
                                    Dim num2 As Integer = fields.GetValue(1)
                                    Dim num3 As Integer = fields.GetValue(2)
                                    Dim num4 As Integer = fields.GetValue(3)
                                    Dim num5 As Integer = fields.GetValue(4)
                                    Dim num6 As Integer = fields.GetValue(5)
                                    ' _newRow is a form field that is reused for every line.
                                    ' _drawsTable must have columns named Num1 to Num6, or these
                                    ' assignments throw.
                                    _newRow = _drawsTable.NewRow()
                                    _newRow("Num1") = num1
                                    _newRow("Num2") = num2
                                    _newRow("Num3") = num3
                                    _newRow("Num4") = num4
                                    _newRow("Num5") = num5
                                    _newRow("Num6") = num6
                                    _drawsTable.Rows.Add(_newRow)
                                Catch ex As Exception
                                    MessageBox.Show("Non Compatible file. Load a Text File source!", Me.Text & " - " & "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End Try
                            End While
                        End With
                    End Using
                    ' AcceptChanges marks the added rows as unchanged before the table is bound.
                    _drawsTable.AcceptChanges()
                    ' Binding the table gives the grid its data; the styling below looks up grid
                    ' columns by the same Num1 to Num6 names.
                    Me.DataGridView4.DataSource = _drawsTable
                    With DataGridView4
                        Dim numberColor As Color = Color.Blue
                        .Columns("Num1").DefaultCellStyle.ForeColor = numberColor
                        .Columns("Num2").DefaultCellStyle.ForeColor = numberColor
                        .Columns("Num3").DefaultCellStyle.ForeColor = numberColor
                        .Columns("Num4").DefaultCellStyle.ForeColor = numberColor
                        .Columns("Num5").DefaultCellStyle.ForeColor = numberColor
                        .Columns("Num6").DefaultCellStyle.ForeColor = numberColor
                        .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                        .Columns("Num1").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num2").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num3").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num4").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num5").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num6").SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("Num1").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns("Num2").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns("Num3").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns("Num4").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns("Num5").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns("Num6").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With
                    ' This message appears even if some lines were skipped by the per-line Catch.
                    MessageBox.Show("Import Completed", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                ' The outer Catch covers failures outside the per-line loop, such as opening the
                ' file or styling the grid.
                MessageBox.Show(StringResolver.Lookup(-1175627520), Me.Text & StringResolver.Lookup(-1175627404), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub


    Private Sub FormatSecondGridRowHeader(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView4.CellFormatting
        ' Works like FormatFirstGridRowHeader but without the "#" prefix, so row index 0 shows
        ' "1".
        If e.RowIndex >= 0 Then DataGridView4.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    Private Sub CountMatchesAgainstDraws(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click
        Try
            ' This guard checks DataGridView4, while the count below reads _drawsTable.
            If DataGridView4.Rows.Count < 1 Then
                MessageBox.Show("No data to read ", Me.Text & StringResolver.Lookup(-1175628075), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Each of InputBox02 to InputBox07 must parse to a value from 1 to 49. VB Or does not
            ' short-circuit, so every box is converted; empty or non-numeric text makes CDbl
            ' throw, which goes to the outer Catch.
            If CDbl(InputBox07.Text) < 1 Or CDbl(InputBox07.Text) > 49 Or (CDbl(InputBox06.Text) < 1 Or CDbl(InputBox06.Text) > 49) Or (CDbl(InputBox05.Text) < 1 Or CDbl(InputBox05.Text) > 49) Or (CDbl(InputBox04.Text) < 1 Or CDbl(InputBox04.Text) > 49) Or (CDbl(InputBox03.Text) < 1 Or CDbl(InputBox03.Text) > 49) Or (CDbl(InputBox02.Text) < 1 Or CDbl(InputBox02.Text) > 49) Then
                MessageBox.Show("You did not enter the last drawn numbers" & vbNewLine & "from the 2nd to 7th position", Me.Text & " - TOP", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The extra box accepts 0 to 49. A value of 0 is what the Yes branch below stores.
            If CDbl(InputBox01.Text) < 0 Or CDbl(InputBox01.Text) > 49 Then
                MessageBox.Show("You did not enter a number in the Ammitted Box", Me.Text & " - TOP", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The comparison is on text, so "7" and "07" are not treated as equal. Answering Yes
            ' sets the extra box to 0 before continuing.
            If InputBox01.Text = InputBox07.Text Or InputBox01.Text = InputBox06.Text Or InputBox01.Text = InputBox05.Text Or InputBox01.Text = InputBox04.Text Or InputBox01.Text = InputBox03.Text Or InputBox01.Text = InputBox02.Text Then
                If MessageBox.Show("The 'Ammitted' Number have also been entered on one of the" & vbNewLine & "'last drawn numbers' position. Do you wish to proceed?" & vbNewLine & "Click 'Yes' to proceed OR 'No' to check details", Me.Text & StringResolver.Lookup(-1175627806), MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    InputBox01.Text = 0
                End If
            End If
            ' The boxes map in reverse order: InputBox07 becomes _pick1 and InputBox02 becomes
            ' _pick6. The text is converted implicitly into these form fields.
            _pick1 = InputBox07.Text
            _pick2 = InputBox06.Text
            _pick3 = InputBox05.Text
            _pick4 = InputBox04.Text
            _pick5 = InputBox03.Text
            _pick6 = InputBox02.Text
            _bonusPick = InputBox01.Text

            ' The counters are reset on every click so that results do not build up across runs.
            _match2Count = 0
            _match2BonusCount = 0
            _match3Count = 0
            _match3BonusCount = 0
            _match4Count = 0
            _match4BonusCount = 0
            _match5Count = 0
            _match5BonusCount = 0
            _match6Count = 0

            Dim drawsReader As DataTableReader
            ' GetValue(0) to GetValue(5) read by position, so the first six columns of _drawsTable
            ' must be the drawn numbers in that order.
            drawsReader = _drawsTable.CreateDataReader()
            ' For each row, _matchCount counts the drawn values that equal any pick, and each
            ' drawn value counts at most once. For picks 3, 11, 19, 27, 35, 42 and a draw of 3, 8,
            ' 19, 27, 40, 44, the result is 3.
            While drawsReader.Read()
                _bonusHit = 0
                _matchCount = 0
                _drawn1 = drawsReader.GetValue(0)
                _drawn2 = drawsReader.GetValue(1)
                _drawn3 = drawsReader.GetValue(2)
                _drawn4 = drawsReader.GetValue(3)
                _drawn5 = drawsReader.GetValue(4)
                _drawn6 = drawsReader.GetValue(5)
                If _drawn1 = _pick1 Or _drawn1 = _pick2 Or _drawn1 = _pick3 Or _drawn1 = _pick4 Or _drawn1 = _pick5 Or _drawn1 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                If _drawn2 = _pick1 Or _drawn2 = _pick2 Or _drawn2 = _pick3 Or _drawn2 = _pick4 Or _drawn2 = _pick5 Or _drawn2 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                If _drawn3 = _pick1 Or _drawn3 = _pick2 Or _drawn3 = _pick3 Or _drawn3 = _pick4 Or _drawn3 = _pick5 Or _drawn3 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                If _drawn4 = _pick1 Or _drawn4 = _pick2 Or _drawn4 = _pick3 Or _drawn4 = _pick4 Or _drawn4 = _pick5 Or _drawn4 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                If _drawn5 = _pick1 Or _drawn5 = _pick2 Or _drawn5 = _pick3 Or _drawn5 = _pick4 Or _drawn5 = _pick5 Or _drawn5 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                If _drawn6 = _pick1 Or _drawn6 = _pick2 Or _drawn6 = _pick3 Or _drawn6 = _pick4 Or _drawn6 = _pick5 Or _drawn6 = _pick6 Then
                    _matchCount = _matchCount + 1
                End If
                ' _bonusHit is either 0 or 1 for each row, however many drawn values equal
                ' _bonusPick.
                If _drawn1 = _bonusPick Or _drawn2 = _bonusPick Or _drawn3 = _bonusPick Or _drawn4 = _bonusPick Or _drawn5 = _bonusPick Or _drawn6 = _bonusPick Then
                    _bonusHit = _bonusHit + 1
                End If
                ' The plain counts include rows that also had the extra hit: a row with 3 matches
                ' and the extra value raises both _match3Count and _match3BonusCount. Rows with 0
                ' or 1 match are counted nowhere, and 6 matches has no extra-value variant.
                If _matchCount = 2 Then
                    _match2Count = _match2Count + 1
                End If
                If _matchCount = 2 And _bonusHit = 1 Then
                    _match2BonusCount = _match2BonusCount + 1
                End If
                If _matchCount = 3 Then
                    _match3Count = _match3Count + 1
                End If
                If _matchCount = 3 And _bonusHit = 1 Then
                    _match3BonusCount = _match3BonusCount + 1
                End If
                If _matchCount = 4 Then
                    _match4Count = _match4Count + 1
                End If
                If _matchCount = 4 And _bonusHit = 1 Then
                    _match4BonusCount = _match4BonusCount + 1
                End If

                If _matchCount = 5 Then
                    _match5Count = _match5Count + 1
                End If

                If _matchCount = 5 And _bonusHit = 1 Then
                    _match5BonusCount = _match5BonusCount + 1
                End If
                If _matchCount = 6 Then
                    _match6Count = _match6Count + 1
                End If
            End While
            drawsReader.Close()
            ' The results are written from the highest tier down: InputBox16 gets the 6-match
            ' count and InputBox08 the 2-match count.
            InputBox16.Text = _match6Count.ToString
            InputBox15.Text = _match5BonusCount.ToString
            InputBox14.Text = _match5Count.ToString
            InputBox13.Text = _match4BonusCount.ToString
            InputBox12.Text = _match4Count.ToString
            InputBox11.Text = _match3BonusCount.ToString
            InputBox10.Text = _match3Count.ToString
            InputBox09.Text = _match2BonusCount.ToString
            InputBox08.Text = _match2Count.ToString
        Catch ex As Exception
            ' Any exception in this handler shows this same message, including a non-numeric entry
            ' in one of the input boxes.
            MessageBox.Show("Data is not loaded! Load from menu or Click yes 'RePopulate'", Me.Text & " - TOP", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region
End Class
