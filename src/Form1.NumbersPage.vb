' Loads, reloads and replaces the rows of the shared _numbersTable from a comma-delimited
' numbers.txt kept in the startup folder, and shows them in DataGridView3. Each of the three
' button handlers parses the file with TextFieldParser. It turns the first six fields of each line
' into integers for the Sort_Number and 1st to 5th number columns, and builds each row through the
' class-level _currentRow field before adding it. PageButton4 loads only into an empty table, and
' PageButton3 puts a zero-filled entry row on top, loading the file first if the table is empty.
' PageButton2 copies a user-chosen file over numbers.txt, then clears and reloads the table.
' PageLabel15 receives a line or row count and PageLabel16 a long-form date.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles PageButton4 and fills the table only when it holds no rows, so a click after a
    ''' successful load does nothing, not even a message. Bad lines are skipped one at a time with
    ''' an error box each, so a file with several bad lines shows several boxes in a row before the
    ''' grid appears.
    ''' </summary>
    Private Sub LoadDataFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageButton4.Click
        'Added in order to avoid 'duplicating' numbers
        If _numbersTable.Rows.Count > 0 Then
        Else
            ' The path is built by plain concatenation with a backslash, so the file must sit
            ' directly in the startup folder under exactly this name.
            Dim numbersFile As New FileInfo(Application.StartupPath & "\numbers.txt")
            If numbersFile.Exists = False Then
                ' With no file the table stays empty, and neither the grid binding nor either
                ' label is changed.
                MessageBox.Show("No 'txt' file found to import. (Please check your 'extra software' folder for a 'numbers.txt' file)", Text & " Load Issue!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Dim lineCount As Integer = 0
                ' The FileInfo's string form is the same path it was built from, and the Using
                ' block closes the file even when a line throws.
                Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(numbersFile.ToString)
                    ' Only commas split fields, and TrimWhiteSpace strips spaces around each one.
                    ' A line such as 7, 3, 12, 25, 31, 40 yields the fields 7, 3, 12, 25, 31 and
                    ' 40 with no padding.
                    MyReader.SetDelimiters(New String() {","})
                    MyReader.TrimWhiteSpace = True
                    lineCount = 0
                    Dim fields As String()
                    Dim sortNumber As Integer = 0
                    Dim thirdNumber As Integer = 0
                    Dim firstNumber As Integer = 0
                    Dim fourthNumber As Integer = 0
                    Dim secondNumber As Integer = 0
                    Dim fifthNumber As Integer = 0
                    While Not MyReader.EndOfData
                        ' The count goes up before the Try, so lines rejected by the Catch are
                        ' still counted. PageLabel15 shows lines read, not rows loaded.
                        lineCount += 1
                        'Added in order to avoid 'duplicating' numbers
                        Try
                            ' All six values are converted into locals before NewRow is called, so
                            ' a line that fails never leaves a half-filled row in the table. A
                            ' line with fewer than six fields makes GetValue throw an index error,
                            ' and any fields past the sixth are ignored.
                            fields = MyReader.ReadFields()
                            ' GetValue returns Object, and assigning it to an Integer uses
                            ' late-bound VB conversion. A text such as x throws and sends the line
                            ' to the Catch, while a decimal text such as 2.6 is rounded to 3
                            ' rather than rejected.
                            sortNumber = fields.GetValue(0)
                            firstNumber = fields.GetValue(1)
                            secondNumber = fields.GetValue(2)
                            thirdNumber = fields.GetValue(3)
                            fourthNumber = fields.GetValue(4)
                            fifthNumber = fields.GetValue(5)
                            ' _currentRow is a class-level field that every handler here reuses as
                            ' scratch, and it is left pointing at the last row built.
                            _currentRow = _numbersTable.NewRow
                            ' The names must match the table's columns exactly, or Item throws and
                            ' the line is reported and skipped just like a parse failure.
                            _currentRow.Item("Sort_Number") = sortNumber
                            _currentRow.Item("1st_Number") = firstNumber
                            _currentRow.Item("2nd_Number") = secondNumber
                            _currentRow.Item("3rd_Number") = thirdNumber
                            _currentRow.Item("4th_Number") = fourthNumber
                            _currentRow.Item("5th_Number") = fifthNumber
                            _numbersTable.Rows.Add(_currentRow)
                        Catch ex As Exception
                            ' Shown once for each rejected line, after which the loop carries on
                            ' with the next ReadFields call instead of stopping.
                            MessageBox.Show("IN ORDER TO LOAD  THE NUMBERS, A STATISTICALLY RELEVANT SET OF LOGIC IN ORDER COMPUTE THEM." & vbNewLine & "We need to recalculate the relevancy of the numbers that are being played so that we can continue generating winning combinations!", Text & " Load Issue!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End While
                End Using

                ' AcceptChanges marks every loaded row Unchanged, so the table reports no pending
                ' edits right after a load.
                _numbersTable.AcceptChanges()
                ' Binding comes after the load and before styling, because the styling block looks
                ' up grid columns by the same names as the table columns.
                Me.DataGridView3.DataSource = _numbersTable
                With DataGridView3
                    .Columns.Item("Sort_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("1st_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("2nd_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("3rd_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("4th_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("5th_Number").DefaultCellStyle.ForeColor = Color.Blue
                    ' This is a grid-wide style, so every second row turns yellow whatever its
                    ' contents.
                    .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                    ' Turning off header-click sorting keeps the grid in table order. RefreshData
                    ' relies on this when it selects grid row 0 as the row it just inserted at
                    ' table index 0.
                    .Columns.Item("Sort_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("1st_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("2nd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("3rd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("4th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("5th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    ' Fill makes the six columns share the grid's width instead of sizing to their
                    ' contents.
                    .Columns.Item("Sort_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("1st_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("2nd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("3rd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("4th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("5th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                End With
                ' With no counted lines the label reads 000 instead of 0. Otherwise it shows the
                ' plain count, so 12 lines show as 12, not 012.
                If lineCount = 0 Then
                    PageLabel15.Text = "000"
                Else
                    PageLabel15.Text = lineCount.ToString
                End If
                ' The format gives the full weekday name, full month name, two-digit day and
                ' four-digit year, with names from the current culture. Only the date part of the
                ' file's last write time appears.
                PageLabel16.Text = numbersFile.LastWriteTime.Date.ToString("dddd, MMMM dd, " & "yyyy")
            End If
        End If 'GOES WITH THE IF STATEMENT FOR LIMITING THE NUMBERS LOADED
    End Sub
    ''' <summary>
    ''' This adds a zero-filled row at the top of the grid for new entry. If the table is empty and
    ''' numbers.txt exists, the file is loaded first. PageLabel15 and PageLabel16 are not updated here.
    ''' </summary>
    Private Sub RefreshData(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageButton3.Click
        ' This FileInfo serves the Exists checks below, and the file is parsed only when the table
        ' is empty.
        Dim numbersFile As New FileInfo(Application.StartupPath & "\numbers.txt")
        ' Every branch below puts a zero-filled row at index 0, so the table always has at least
        ' one row when DataGridView3.Rows(0) is selected at the end.
        If _numbersTable.Rows.Count < 1 And numbersFile.Exists = False Then
            ' Empty table and no file: the zero row becomes the table's only row, and the grid is
            ' bound and styled here because nothing in this method has done it yet.
            _currentRow = _numbersTable.NewRow
            _currentRow.Item("Sort_Number") = 0
            _currentRow.Item("1st_Number") = 0
            _currentRow.Item("2nd_Number") = 0
            _currentRow.Item("3rd_Number") = 0
            _currentRow.Item("4th_Number") = 0
            _currentRow.Item("5th_Number") = 0
            ' An index of 0 puts the row first, and on an empty table this works the same as Add.
            _numbersTable.Rows.InsertAt(_currentRow, 0)
            ' Accepting right after the insert leaves the zero row Unchanged, the same state as
            ' rows loaded from the file.
            _numbersTable.AcceptChanges()
            Me.DataGridView3.DataSource = _numbersTable
            ' Same styling as LoadDataFile, so the grid looks identical whichever button binds it
            ' first.
            With DataGridView3
                .Columns.Item("Sort_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("1st_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("2nd_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("3rd_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("4th_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("5th_Number").DefaultCellStyle.ForeColor = Color.Blue
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                .Columns.Item("Sort_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("1st_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("2nd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("3rd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("4th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("5th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("Sort_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("1st_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("2nd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("3rd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("4th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("5th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
            End With
        ElseIf _numbersTable.Rows.Count < 1 And numbersFile.Exists Then
            ' Same comma split, trimming and six-field conversion as LoadDataFile. A bad line is
            ' skipped with its own error box and does not stop the load.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(numbersFile.ToString)
                MyReader.SetDelimiters(New String() {","})
                MyReader.TrimWhiteSpace = True
                Dim lineCount As Integer = 0
                Dim fields As String()
                Dim sortNumber As Integer = 0
                Dim thirdNumber As Integer = 0
                Dim firstNumber As Integer = 0
                Dim fourthNumber As Integer = 0
                Dim secondNumber As Integer = 0
                Dim fifthNumber As Integer = 0
                While Not MyReader.EndOfData
                    lineCount += 1
                    'Added in order to avoid 'duplicating' numbers
                    Try
                        ' The values are converted before NewRow, so a rejected line adds nothing
                        ' to the table.
                        fields = MyReader.ReadFields()
                        sortNumber = fields.GetValue(0)
                        firstNumber = fields.GetValue(1)
                        secondNumber = fields.GetValue(2)
                        thirdNumber = fields.GetValue(3)
                        fourthNumber = fields.GetValue(4)
                        fifthNumber = fields.GetValue(5)
                        _currentRow = _numbersTable.NewRow
                        _currentRow.Item("Sort_Number") = sortNumber
                        _currentRow.Item("1st_Number") = firstNumber
                        _currentRow.Item("2nd_Number") = secondNumber
                        _currentRow.Item("3rd_Number") = thirdNumber
                        _currentRow.Item("4th_Number") = fourthNumber
                        _currentRow.Item("5th_Number") = fifthNumber
                        _numbersTable.Rows.Add(_currentRow)
                    Catch ex As Exception
                        ' This box appears once for each rejected line, and loading goes on with
                        ' the next line after it is closed.
                        MessageBox.Show("THERE WAS AN ERROR BACKING UP THE TICKET NUMBERS TO FUTURE DRAW NUMBERS AFTER " & vbNewLine & "THE EXISTING ONES WERE EMPTIED!" & vbNewLine & vbNewLine & "MULTIPLE CLICKING ON THIS BUTTON, AS WELL AS CLICKING BOTH 'BACK UP TICKET NUMBERS' AND 'DELETE WINDOW CONTENTS' MIGHT HAVE CAUSED IT!" & vbNewLine & vbNewLine & "THE APPLICATION WILL crash AS A RESULT OF IT!!!" & vbNewLine & vbNewLine & "PLEASE REOPEN THE PROGRAM TO AVOID beding affected CALCULATIONS!", Text & " Has Been Emptied!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End While
            End Using
            'END CODE SECTOR FOR ADDING NUMBERS USING BACKUP AFTER EMPTYING CURRENT ONES
            _numbersTable.AcceptChanges()
            ' Binding and styling happen before the zero row is inserted, so the grid is already
            ' set up when that row appears.
            Me.DataGridView3.DataSource = _numbersTable
            With DataGridView3
                .Columns.Item("Sort_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("1st_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("2nd_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("3rd_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("4th_Number").DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Item("5th_Number").DefaultCellStyle.ForeColor = Color.Blue
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                .Columns.Item("Sort_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("1st_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("2nd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("3rd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("4th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("5th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Columns.Item("Sort_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("1st_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("2nd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("3rd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("4th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                .Columns.Item("5th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
            End With
            'END KEEPING TO ONLY ADD NUMBERS WHEN THE TABLE ROW IS 0
            _currentRow = _numbersTable.NewRow
            ' The zero row is inserted after the file rows but at index 0, so it sits above them.
            ' A file of 10 good lines leaves 11 rows, with the zero row first.
            _currentRow.Item("Sort_Number") = 0
            _currentRow.Item("1st_Number") = 0
            _currentRow.Item("2nd_Number") = 0
            _currentRow.Item("3rd_Number") = 0
            _currentRow.Item("4th_Number") = 0
            _currentRow.Item("5th_Number") = 0
            _numbersTable.Rows.InsertAt(_currentRow, 0)
            _numbersTable.AcceptChanges()
            Me.DataGridView3.DataSource = _numbersTable
        ElseIf _numbersTable.Rows.Count > 0 Then
            ' The table already has rows, so only a new zero row is inserted and the styling is
            ' not reapplied. Each click adds another one, so three clicks put three zero rows on
            ' top.
            _currentRow = _numbersTable.NewRow
            _currentRow.Item("Sort_Number") = 0
            _currentRow.Item("1st_Number") = 0
            _currentRow.Item("2nd_Number") = 0
            _currentRow.Item("3rd_Number") = 0
            _currentRow.Item("4th_Number") = 0
            _currentRow.Item("5th_Number") = 0
            _numbersTable.Rows.InsertAt(_currentRow, 0)
            _numbersTable.AcceptChanges()
            Me.DataGridView3.DataSource = _numbersTable
        End If
        'BEGIN ADDING 'EMPTY SORT NUMBER TO GRID'
        Me.DataGridView3.Rows(0).Selected = True
        'END ADDING 'EMPTY SORT NUMBER TO GRID'
        MessageBox.Show("The table has been successfully emptied. This will save blank numbers as you saving them using the 'Save Recent Numbers' button has been modified to do just that: being updated with the blank number show so that you can start entering your numbers!", Text & " Has Been Emptied!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Handles PageButton2 and, unlike LoadDataFile, runs whatever the table holds, clearing it and
    ''' reloading from numbers.txt once a file has been picked. When numbers.txt already exists the
    ''' user must confirm first. Answering No or cancelling the dialog leaves the table and both
    ''' labels untouched.
    ''' </summary>
    Private Sub ImportDataFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageButton2.Click
        ' The path is fixed before any copy, so after CopyTo this same FileInfo still names the
        ' file that gets read.
        Dim numbersFile As New FileInfo(Application.StartupPath & "\numbers.txt")
        If numbersFile.Exists Then
            If MessageBox.Show("Seems that a recent numbers file is already saved. Are you sure you want to start a new one?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' The filter lists only .txt files, and RestoreDirectory puts the process's
                ' current directory back after the dialog closes.
                Dim openDialog As New OpenFileDialog() With {.Title = "Locate the existing ""numbers.txt"" to overwrite the current numbers",
                         .InitialDirectory = "C:\",
                         .Filter = "(comma delimited) (*.txt)|*.txt",
                         .AutoUpgradeEnabled = True,
                         .FilterIndex = 2,
                         .RestoreDirectory = True}
                ' Cancel takes the Exit Sub below before anything is cleared.
                If openDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' A failed copy is reported but does not end the method. Execution continues
                    ' past End Try, and the table is still cleared and reloaded from whatever
                    ' numbers.txt is already in place.
                    Try
                        Dim chosenFile As New FileInfo(openDialog.FileName)
                        If chosenFile.Exists Then
                            ' Overwrite is True, so the chosen file's contents replace numbers.txt
                            ' outright.
                            chosenFile.CopyTo(Application.StartupPath & "\numbers.txt", True)
                        End If
                    Catch ex As Exception
                        MessageBox.Show("FAILED TO LOCATE THE NUMBERS OR FIGURE OUT THAT THE 'numbers.txt' file wasn't already in your 'extra software' folder. Well make the user browse to it.", Text & " Already Existing Numbers Prompt", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    Exit Sub
                End If
                'So here I need to delete the existing items and update the grid in case there used to be more numbers or less numbers
                _numbersTable.Clear()
                ' Clear has already emptied the table, so reading starts from zero rows and the
                ' file's lines fully replace the old contents rather than adding to them.
                Dim lineCount As Integer = 0
                Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(numbersFile.ToString)
                    MyReader.SetDelimiters(New String() {","})
                    MyReader.TrimWhiteSpace = True
                    lineCount = 0
                    Dim fields As String()
                    Dim sortNumber As Integer = 0
                    Dim thirdNumber As Integer = 0
                    Dim firstNumber As Integer = 0
                    Dim fourthNumber As Integer = 0
                    Dim secondNumber As Integer = 0
                    Dim fifthNumber As Integer = 0
                    ' Same per-line parse as the other handlers, with each line's values converted
                    ' before any row is created.
                    While Not MyReader.EndOfData
                        Try
                            fields = MyReader.ReadFields()
                            sortNumber = fields.GetValue(0)
                            firstNumber = fields.GetValue(1)
                            secondNumber = fields.GetValue(2)
                            thirdNumber = fields.GetValue(3)
                            fourthNumber = fields.GetValue(4)
                            fifthNumber = fields.GetValue(5)
                            _currentRow = _numbersTable.NewRow
                            _currentRow.Item("Sort_Number") = sortNumber
                            _currentRow.Item("1st_Number") = firstNumber
                            _currentRow.Item("2nd_Number") = secondNumber
                            _currentRow.Item("3rd_Number") = thirdNumber
                            _currentRow.Item("4th_Number") = fourthNumber
                            _currentRow.Item("5th_Number") = fifthNumber
                            _numbersTable.Rows.Add(_currentRow)
                            ' Here the count goes up only after the row is added, so PageLabel15 shows
                            ' rows actually loaded.
                            lineCount += 1
                        Catch ex As Exception
                            ' A rejected line is skipped after this box and not counted, because
                            ' the increment above is never reached.
                            MessageBox.Show("IN ORDER TO LOAD  THE NUMBERS, A STATISTICALLY RELEVANT SET OF LOGIC IN ORDER COMPUTE THEM." & vbNewLine & "We need to recalculate the relevancy of the numbers that are being played so that we can continue generating winning combinations!", Text & " Already Existing Numbers Prompt", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End While
                End Using
                ' Accept, rebind and restyle as in LoadDataFile, so colours, disabled sorting and
                ' fill widths hold after a replace.
                _numbersTable.AcceptChanges()
                Me.DataGridView3.DataSource = _numbersTable
                With DataGridView3
                    .Columns.Item("Sort_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("1st_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("2nd_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("3rd_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("4th_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .Columns.Item("5th_Number").DefaultCellStyle.ForeColor = Color.Blue
                    .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                    .Columns.Item("Sort_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("1st_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("2nd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("3rd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("4th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("5th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                    .Columns.Item("Sort_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("1st_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("2nd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("3rd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("4th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    .Columns.Item("5th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                End With
                ' Here the count is rows actually added, so a file of 10 lines with 2 bad ones
                ' shows 8. LoadDataFile would show 10 for the same file.
                If lineCount = 0 Then
                    Me.PageLabel15.Text = "000"
                Else
                    PageLabel15.Text = lineCount.ToString
                End If
                ' The label shows the write date of numbers.txt, with the time of day dropped.
                ' Refresh rereads it, as the Exists check above read it before the copy.
                numbersFile.Refresh()
                PageLabel16.Text = numbersFile.LastWriteTime.Date.ToString("dddd, MMMM dd, " & "yyyy")
            Else
                ' Answering No returns at once, with no dialog and no clearing.
                Exit Sub
            End If
        ElseIf Not numbersFile.Exists Then
            ' No numbers.txt yet, so no confirmation is asked, and the whole copy-and-load runs
            ' inside one Try.
            Dim openDialog As New OpenFileDialog() With {.Title = "Locate the existing ""numbers.txt"" to overwrite the current numbers",
                         .InitialDirectory = "C:\",
                         .Filter = "(comma delimited) (*.txt)|*.txt",
                         .AutoUpgradeEnabled = True,
                         .FilterIndex = 2,
                         .RestoreDirectory = True}
            ' Cancel leaves the table, the grid and both labels as they were.
            If openDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    Dim chosenFile As New FileInfo(openDialog.FileName)
                    ' If the chosen file no longer exists here, nothing is copied, the parser
                    ' below cannot open numbers.txt, and the outer Catch reports it after the
                    ' table has already been cleared.
                    If chosenFile.Exists Then
                        chosenFile.CopyTo(Application.StartupPath & "\numbers.txt", True)
                    End If
                    'So here I need to delete the existing items and update the grid in case there used to be more numbers or less numbers
                    _numbersTable.Clear()
                    Dim lineCount As Integer = 0
                    Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(numbersFile.ToString)
                        MyReader.SetDelimiters(New String() {","})
                        MyReader.TrimWhiteSpace = True
                        lineCount = 0
                        Dim fields As String()
                        Dim sortNumber As Integer = 0
                        Dim thirdNumber As Integer = 0
                        Dim firstNumber As Integer = 0
                        Dim fourthNumber As Integer = 0
                        Dim secondNumber As Integer = 0
                        Dim fifthNumber As Integer = 0
                        ' A bad line is caught by the inner Try and never reaches the outer Catch,
                        ' so one bad line does not abort the import.
                        While Not MyReader.EndOfData
                            Try
                                fields = MyReader.ReadFields()
                                sortNumber = fields.GetValue(0)
                                firstNumber = fields.GetValue(1)
                                secondNumber = fields.GetValue(2)
                                thirdNumber = fields.GetValue(3)
                                fourthNumber = fields.GetValue(4)
                                fifthNumber = fields.GetValue(5)
                                _currentRow = _numbersTable.NewRow
                                _currentRow.Item("Sort_Number") = sortNumber
                                _currentRow.Item("1st_Number") = firstNumber
                                _currentRow.Item("2nd_Number") = secondNumber
                                _currentRow.Item("3rd_Number") = thirdNumber
                                _currentRow.Item("4th_Number") = fourthNumber
                                _currentRow.Item("5th_Number") = fifthNumber
                                _numbersTable.Rows.Add(_currentRow)
                                ' Counted only after a successful add, as in the branch for an
                                ' existing file.
                                lineCount += 1
                            Catch ex As Exception
                                MessageBox.Show("IN ORDER TO LOAD  THE NUMBERS, A STATISTICALLY RELEVANT SET OF LOGIC IN ORDER COMPUTE THEM." & vbNewLine & "We need to recalculate the relevancy of the numbers that are being played so that we can continue generating winning combinations!", Text & " Already Existing Numbers Prompt", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Try
                        End While
                    End Using
                    _numbersTable.AcceptChanges()
                    Me.DataGridView3.DataSource = _numbersTable
                    ' Same styling as the other load paths, applied only after the table is filled
                    ' and bound.
                    With DataGridView3
                        .Columns.Item("Sort_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .Columns.Item("1st_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .Columns.Item("2nd_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .Columns.Item("3rd_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .Columns.Item("4th_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .Columns.Item("5th_Number").DefaultCellStyle.ForeColor = Color.Blue
                        .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow
                        .Columns.Item("Sort_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("1st_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("2nd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("3rd_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("4th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("5th_Number").SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                        .Columns.Item("Sort_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                        .Columns.Item("1st_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                        .Columns.Item("2nd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                        .Columns.Item("3rd_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                        .Columns.Item("4th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                        .Columns.Item("5th_Number").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
                    End With
                    If lineCount = 0 Then
                        Me.PageLabel15.Text = "000"
                    Else
                        PageLabel15.Text = lineCount.ToString
                    End If
                    ' This branch shows today's date rather than the file's write date, so the
                    ' label reflects when the import ran.
                    PageLabel16.Text = Date.Today.ToString("dddd, MMMM dd, " & "yyyy")
                Catch ex As Exception
                    ' Failures in the copy, in opening the parser or in grid setup land here. If
                    ' the failure came after Clear, the rows the table held before are already
                    ' gone.
                    MessageBox.Show("FAILED TO LOCATE THE NUMBERS OR FIGURE OUT THAT THE 'numbers.txt' file wasn't already in your 'extra software' folder. Well make the user browse to it.", Text & " Already Existing Numbers Prompt", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                Exit Sub
            End If
        End If
    End Sub

End Class
