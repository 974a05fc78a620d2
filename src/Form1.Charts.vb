' Reads two comma-separated sequence files from the application's startup folder, six values per
' line, and turns the second file's tallies into per-number chart data for the numbers 1 to 49.
' Each load method overwrites a set of six form fields for every parsed line, counts the line, and
' calls a per-line routine before a follow-up routine runs once the file is done. LoadSecondFile
' must finish its loop before BuildFrequencyTables runs, because that method divides the hit
' tallies by the draw count the loop leaves behind. ConfigureCharts then binds the resulting
' tables, plus two line tables, to Chart1 for numbers 1 to 25 and Chart2 for 26 to 49.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the 49 hit tallies into one row per number, holding the number, its share of draws as
    ''' a percentage, and its rounded interval. It reads _secondFileDrawCount and _hitTally1 to
    ''' _hitTally49 as they stand at the call, so it depends on LoadSecondFile having run its loop
    ''' first. No table is cleared, so each successful call appends another 25 rows to the first
    ''' table and 24 rows to the second.
    ''' </summary>
    Private Sub BuildFrequencyTables()
        Try
            ' The / operator gives a Double, and storing it in an Integer rounds to nearest with
            ' ties to even. For example, 600 draws and 70 hits gives 8.571, stored as 9. A tally
            ' of 0 gives Infinity, which Math.Min caps at the draw count: the number came up in
            ' none of the draws. With a draw count of 0 the result is NaN, the conversion throws,
            ' and the catch below is reached before any row is added.
            _number1Interval = Math.Min(_secondFileDrawCount / _hitTally1, _secondFileDrawCount)
            ' Numbers 2 to 49 follow the same rule, and each number's interval depends only on its
            ' own tally. For example, 35 hits in 600 draws gives 17.14, stored as 17, while 100
            ' hits in 650 draws gives exactly 6.5, which rounds to the even 6.
            _number2Interval = Math.Min(_secondFileDrawCount / _hitTally2, _secondFileDrawCount)
            _number3Interval = Math.Min(_secondFileDrawCount / _hitTally3, _secondFileDrawCount)
            _number4Interval = Math.Min(_secondFileDrawCount / _hitTally4, _secondFileDrawCount)
            _number5Interval = Math.Min(_secondFileDrawCount / _hitTally5, _secondFileDrawCount)
            _number6Interval = Math.Min(_secondFileDrawCount / _hitTally6, _secondFileDrawCount)
            _number7Interval = Math.Min(_secondFileDrawCount / _hitTally7, _secondFileDrawCount)
            _number8Interval = Math.Min(_secondFileDrawCount / _hitTally8, _secondFileDrawCount)
            _number9Interval = Math.Min(_secondFileDrawCount / _hitTally9, _secondFileDrawCount)
            _number10Interval = Math.Min(_secondFileDrawCount / _hitTally10, _secondFileDrawCount)
            _number11Interval = Math.Min(_secondFileDrawCount / _hitTally11, _secondFileDrawCount)
            _number12Interval = Math.Min(_secondFileDrawCount / _hitTally12, _secondFileDrawCount)
            _number13Interval = Math.Min(_secondFileDrawCount / _hitTally13, _secondFileDrawCount)
            _number14Interval = Math.Min(_secondFileDrawCount / _hitTally14, _secondFileDrawCount)
            _number15Interval = Math.Min(_secondFileDrawCount / _hitTally15, _secondFileDrawCount)
            _number16Interval = Math.Min(_secondFileDrawCount / _hitTally16, _secondFileDrawCount)
            _number17Interval = Math.Min(_secondFileDrawCount / _hitTally17, _secondFileDrawCount)
            _number18Interval = Math.Min(_secondFileDrawCount / _hitTally18, _secondFileDrawCount)
            _number19Interval = Math.Min(_secondFileDrawCount / _hitTally19, _secondFileDrawCount)
            _number20Interval = Math.Min(_secondFileDrawCount / _hitTally20, _secondFileDrawCount)
            _number21Interval = Math.Min(_secondFileDrawCount / _hitTally21, _secondFileDrawCount)
            _number22Interval = Math.Min(_secondFileDrawCount / _hitTally22, _secondFileDrawCount)
            _number23Interval = Math.Min(_secondFileDrawCount / _hitTally23, _secondFileDrawCount)
            _number24Interval = Math.Min(_secondFileDrawCount / _hitTally24, _secondFileDrawCount)
            _number25Interval = Math.Min(_secondFileDrawCount / _hitTally25, _secondFileDrawCount)
            _number26Interval = Math.Min(_secondFileDrawCount / _hitTally26, _secondFileDrawCount)
            _number27Interval = Math.Min(_secondFileDrawCount / _hitTally27, _secondFileDrawCount)
            _number28Interval = Math.Min(_secondFileDrawCount / _hitTally28, _secondFileDrawCount)
            _number29Interval = Math.Min(_secondFileDrawCount / _hitTally29, _secondFileDrawCount)
            _number30Interval = Math.Min(_secondFileDrawCount / _hitTally30, _secondFileDrawCount)
            _number31Interval = Math.Min(_secondFileDrawCount / _hitTally31, _secondFileDrawCount)
            _number32Interval = Math.Min(_secondFileDrawCount / _hitTally32, _secondFileDrawCount)
            _number33Interval = Math.Min(_secondFileDrawCount / _hitTally33, _secondFileDrawCount)
            _number34Interval = Math.Min(_secondFileDrawCount / _hitTally34, _secondFileDrawCount)
            _number35Interval = Math.Min(_secondFileDrawCount / _hitTally35, _secondFileDrawCount)
            _number36Interval = Math.Min(_secondFileDrawCount / _hitTally36, _secondFileDrawCount)
            _number37Interval = Math.Min(_secondFileDrawCount / _hitTally37, _secondFileDrawCount)
            _number38Interval = Math.Min(_secondFileDrawCount / _hitTally38, _secondFileDrawCount)
            _number39Interval = Math.Min(_secondFileDrawCount / _hitTally39, _secondFileDrawCount)
            _number40Interval = Math.Min(_secondFileDrawCount / _hitTally40, _secondFileDrawCount)
            _number41Interval = Math.Min(_secondFileDrawCount / _hitTally41, _secondFileDrawCount)
            _number42Interval = Math.Min(_secondFileDrawCount / _hitTally42, _secondFileDrawCount)
            _number43Interval = Math.Min(_secondFileDrawCount / _hitTally43, _secondFileDrawCount)
            _number44Interval = Math.Min(_secondFileDrawCount / _hitTally44, _secondFileDrawCount)
            _number45Interval = Math.Min(_secondFileDrawCount / _hitTally45, _secondFileDrawCount)
            _number46Interval = Math.Min(_secondFileDrawCount / _hitTally46, _secondFileDrawCount)
            _number47Interval = Math.Min(_secondFileDrawCount / _hitTally47, _secondFileDrawCount)
            _number48Interval = Math.Min(_secondFileDrawCount / _hitTally48, _secondFileDrawCount)
            _number49Interval = Math.Min(_secondFileDrawCount / _hitTally49, _secondFileDrawCount)
            ' NewRow builds a detached row with the table's columns, and the row joins the table
            ' only at Rows.Add. If the table lacks a "Numbers", "Percentage" or "Average" column,
            ' the indexer throws and control jumps to the catch. _firstColumnRow is reused as the
            ' cursor for every row of the first table.
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 1
            ' The / operator makes this a Double, and for example 70 hits in 600 draws gives
            ' 11.666… before it is stored in the column. A draw count of 0 only gets this far if
            ' every tally is non-zero, because a zero tally has already thrown in the interval
            ' step. In that case each percentage is positive Infinity.
            _firstColumnRow("Percentage") = (_hitTally1 / _secondFileDrawCount) * 100
            ' The Average column receives the interval already rounded to a whole number, not the
            ' unrounded quotient.
            _firstColumnRow("Average") = _number1Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 2
            _firstColumnRow("Percentage") = (_hitTally2 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number2Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 3
            _firstColumnRow("Percentage") = (_hitTally3 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number3Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 4
            _firstColumnRow("Percentage") = (_hitTally4 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number4Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 5
            _firstColumnRow("Percentage") = (_hitTally5 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number5Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 6
            _firstColumnRow("Percentage") = (_hitTally6 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number6Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 7
            _firstColumnRow("Percentage") = (_hitTally7 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number7Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 8
            _firstColumnRow("Percentage") = (_hitTally8 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number8Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 9
            _firstColumnRow("Percentage") = (_hitTally9 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number9Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 10
            _firstColumnRow("Percentage") = (_hitTally10 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number10Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 11
            _firstColumnRow("Percentage") = (_hitTally11 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number11Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 12
            _firstColumnRow("Percentage") = (_hitTally12 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number12Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 13
            _firstColumnRow("Percentage") = (_hitTally13 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number13Interval
            ' Rows keep number order, so row index plus one equals the number for the first table,
            ' 1 to 25.
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 14
            _firstColumnRow("Percentage") = (_hitTally14 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number14Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 15
            _firstColumnRow("Percentage") = (_hitTally15 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number15Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 16
            _firstColumnRow("Percentage") = (_hitTally16 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number16Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 17
            _firstColumnRow("Percentage") = (_hitTally17 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number17Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 18
            _firstColumnRow("Percentage") = (_hitTally18 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number18Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 19
            _firstColumnRow("Percentage") = (_hitTally19 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number19Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 20
            _firstColumnRow("Percentage") = (_hitTally20 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number20Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 21
            _firstColumnRow("Percentage") = (_hitTally21 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number21Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 22
            _firstColumnRow("Percentage") = (_hitTally22 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number22Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 23
            _firstColumnRow("Percentage") = (_hitTally23 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number23Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 24
            _firstColumnRow("Percentage") = (_hitTally24 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number24Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            _firstColumnRow = _firstColumnTable.NewRow
            _firstColumnRow("Numbers") = 25
            _firstColumnRow("Percentage") = (_hitTally25 / _secondFileDrawCount) * 100
            _firstColumnRow("Average") = _number25Interval
            _firstColumnTable.Rows.Add(_firstColumnRow)
            ' From 26 on, rows go to the second table instead. The split matches the X ranges set
            ' in ConfigureCharts: 0 to 26 on Chart1 holds numbers 1 to 25, and 25 to 50 on Chart2
            ' holds 26 to 49.
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 26
            _secondColumnRow("Percentage") = (_hitTally26 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number26Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 27
            _secondColumnRow("Percentage") = (_hitTally27 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number27Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 28
            _secondColumnRow("Percentage") = (_hitTally28 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number28Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 29
            _secondColumnRow("Percentage") = (_hitTally29 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number29Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 30
            _secondColumnRow("Percentage") = (_hitTally30 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number30Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 31
            _secondColumnRow("Percentage") = (_hitTally31 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number31Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 32
            _secondColumnRow("Percentage") = (_hitTally32 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number32Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 33
            _secondColumnRow("Percentage") = (_hitTally33 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number33Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 34
            _secondColumnRow("Percentage") = (_hitTally34 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number34Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 35
            _secondColumnRow("Percentage") = (_hitTally35 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number35Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 36
            _secondColumnRow("Percentage") = (_hitTally36 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number36Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 37
            _secondColumnRow("Percentage") = (_hitTally37 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number37Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 38
            _secondColumnRow("Percentage") = (_hitTally38 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number38Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 39
            _secondColumnRow("Percentage") = (_hitTally39 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number39Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 40
            _secondColumnRow("Percentage") = (_hitTally40 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number40Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 41
            _secondColumnRow("Percentage") = (_hitTally41 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number41Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 42
            _secondColumnRow("Percentage") = (_hitTally42 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number42Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 43
            _secondColumnRow("Percentage") = (_hitTally43 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number43Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 44
            _secondColumnRow("Percentage") = (_hitTally44 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number44Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 45
            _secondColumnRow("Percentage") = (_hitTally45 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number45Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 46
            _secondColumnRow("Percentage") = (_hitTally46 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number46Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 47
            _secondColumnRow("Percentage") = (_hitTally47 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number47Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 48
            _secondColumnRow("Percentage") = (_hitTally48 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number48Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            _secondColumnRow = _secondColumnTable.NewRow
            _secondColumnRow("Numbers") = 49
            ' 49 is the last number handled, so the second table gets 24 rows, for numbers 26 to
            ' 49.
            _secondColumnRow("Percentage") = (_hitTally49 / _secondFileDrawCount) * 100
            _secondColumnRow("Average") = _number49Interval
            _secondColumnTable.Rows.Add(_secondColumnRow)
            ' AcceptChanges moves every row from Added to Unchanged. These calls sit after all 49
            ' adds inside the Try, so a failure partway through skips them and leaves any rows
            ' already added in the Added state.
            _firstColumnTable.AcceptChanges()
            _secondColumnTable.AcceptChanges()
        Catch ex As Exception
            ' Any failure in this method lands here. Rows added before the failure stay in the
            ' tables. The exception text follows the message.
            MessageBox.Show("AverageNumbers Subroutine had problems with the following error: " & ex.Message, Me.Text & ": Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reads 6_Days_Shingle_50.seq one record at a time and stores the first six fields in
    ''' _firstFileNumber1 to _firstFileNumber6. Those fields are overwritten on every pass, so
    ''' CountValueOccurrences, called once per line, can only see the current line's values.
    ''' BuildResultRows is called once at the end, whether or not the file was found.
    ''' </summary>
    Private Sub LoadFirstFile()
        'FileIO to get data from the the sequence files for Shingle Patterns
        Dim seqFile As New System.IO.FileInfo(Application.StartupPath & "\6_Days_Shingle_50.seq")
        ' The file's existence is checked once before opening. If it is missing, the draw count
        ' keeps its earlier value and only a message is shown.
        If seqFile.Exists Then
            ' The count is reset only when the file exists, so a reload starts again from zero. It
            ' then counts only the lines that got past all six assignments.
            _firstFileDrawCount = 0
            ' Using disposes the parser, and with it the open file, even when an exception leaves
            ' the block. FileInfo.ToString gives back the path string the FileInfo was built from.
            Using Six49_ As New FileIO.TextFieldParser(seqFile.ToString)
                With Six49_
                    ' A comma is the only delimiter. TrimWhiteSpace strips spaces around each
                    ' field, so "1, 2" yields "1" and "2".
                    .SetDelimiters(New String() {","})
                    .TrimWhiteSpace = True
                End With
                Do While Not Six49_.EndOfData
                    ' The Try sits inside the loop, so a bad line shows a message and the loop
                    ' goes on to the next record instead of ending the read.
                    Try
                        ' ReadFields returns the line's fields as a String array, and GetValue
                        ' returns each one as an Object that is converted on assignment to the
                        ' field's type. A line with fewer than six fields throws
                        ' IndexOutOfRangeException at the first missing index, after the earlier
                        ' fields of that pass were already overwritten. Fields beyond the sixth
                        ' are ignored.
                        Dim CurrentLine = Six49_.ReadFields()
                        _firstFileNumber1 = CurrentLine.GetValue(0)
                        _firstFileNumber2 = CurrentLine.GetValue(1)
                        _firstFileNumber3 = CurrentLine.GetValue(2)
                        _firstFileNumber4 = CurrentLine.GetValue(3)
                        _firstFileNumber5 = CurrentLine.GetValue(4)
                        _firstFileNumber6 = CurrentLine.GetValue(5)
                        ' The count goes up only after all six values are assigned, and before
                        ' CountValueOccurrences runs, so that routine already sees this line
                        ' counted. If the routine throws, the line stays counted.
                        _firstFileDrawCount += 1
                        CountValueOccurrences()
                    Catch ex As Exception
                        ' The dialog carries no exception text, and one dialog appears for each
                        ' failing line.
                        MessageBox.Show("ReadShingle25 Subroutine had problems with the following error: ", Me.Text & ": Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Loop
            End Using

        Else
            ' This branch throws nothing; it only shows a message, and control falls through to
            ' BuildResultRows.
            MessageBox.Show("ReadShingle25 one of your file was MISSING", Me.Text & ": Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Runs in both branches, so BuildResultRows works with whatever the fields hold after a
        ' full read, a partial read or no read at all.
        BuildResultRows()
    End Sub
    ''' <summary>
    ''' Works like LoadFirstFile but reads 12_Days_Shingle_50.seq into _pickedNumber1 to
    ''' _pickedNumber6 and counts lines in _secondFileDrawCount. TallyPickedNumbers is called once
    ''' per line, and BuildFrequencyTables runs once at the end. That later call divides by the
    ''' count built here.
    ''' </summary>
    Private Sub LoadSecondFile()
        'FileIO to get data from the the sequence files for Shingle Patterns
        Dim seqFile As New System.IO.FileInfo(Application.StartupPath & "\12_Days_Shingle_50.seq")
        If seqFile.Exists Then
            ' If the file is missing, this reset is skipped and BuildFrequencyTables divides by
            ' the count left from any earlier load.
            _secondFileDrawCount = 0
            Using Six49_ As New FileIO.TextFieldParser(seqFile.ToString)
                With Six49_
                    .SetDelimiters(New String() {","})
                    .TrimWhiteSpace = True
                End With
                Do While Not Six49_.EndOfData
                    Try
                        Dim CurrentLine = Six49_.ReadFields()
                        _pickedNumber1 = CurrentLine.GetValue(0)
                        _pickedNumber2 = CurrentLine.GetValue(1)
                        _pickedNumber3 = CurrentLine.GetValue(2)
                        _pickedNumber4 = CurrentLine.GetValue(3)
                        _pickedNumber5 = CurrentLine.GetValue(4)
                        _pickedNumber6 = CurrentLine.GetValue(5)
                        ' The count includes this line before TallyPickedNumbers runs, the same
                        ' order as in LoadFirstFile.
                        _secondFileDrawCount += 1
                        TallyPickedNumbers()
                    Catch ex As Exception
                        ' One dialog appears for each failing line, again with no exception text.
                        MessageBox.Show("ReadShingle50 Subroutine had problems with the following error: ", Me.Text & ": Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Loop
            End Using

        Else
            MessageBox.Show("ReadShingle50 one of your file was MISSING", Me.Text & ": Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Runs even when the file was missing or every line failed, and then uses the draw count
        ' and tallies exactly as they stand.
        BuildFrequencyTables()
    End Sub

    ''' <summary>
    ''' Sets the axis ranges of both charts, each to its own numbers, and binds two series to each. Each chart must
    ''' already have a ChartArea at index 0 and series at indexes 0 and 1, or the indexers throw.
    ''' </summary>
    Private Sub ConfigureCharts()
        ' Both locals are reused for each chart and series in turn. Setting them to Nothing clears
        ' only the local reference; the chart keeps every setting already applied.
        Dim chartArea As DataVisualization.Charting.ChartArea
        Dim chartSeries As DataVisualization.Charting.Series

        'Setup the Chart Area
        chartArea = Chart1.ChartAreas(0)
        With chartArea
            .AxisX.Minimum = 0
            ' X runs in steps of 1: 0 to 26 here for numbers 1 to 25, 25 to 50 on the second chart
            ' for numbers 26 to 49.
            .AxisX.Maximum = 26
            .AxisX.Interval = 1
            ' The Y scale is fixed, with labels at 0, 5, 10 and so on up to 35. Values above 35
            ' fall outside the plotted range.
            .AxisY.Minimum = 0
            .AxisY.Maximum = 35
            .AxisY.Interval = 5
            .AxisX.Title = "Frequency"
            .AxisY.Title = "Average"
        End With
        chartArea = Nothing
        ' Chart2 gets the same fixed Y scale as Chart1, so bar heights on the two charts compare
        ' directly.
        chartArea = Chart2.ChartAreas(0)
        With chartArea
            .AxisX.Minimum = 25
            .AxisX.Maximum = 50
            .AxisX.Interval = 1
            .AxisY.Minimum = 0
            .AxisY.Maximum = 35
            .AxisY.Interval = 5
            .AxisX.Title = "Frequency"
            .AxisY.Title = "Average"
        End With

        chartArea = Nothing

        'Setup The Series
        chartSeries = Chart1.Series(0)
        With chartSeries
            .Name = "Average"
            ' Binds through DefaultView, with X from the no column and Y from the percentage column.
            .Points.DataBind(_firstLineTable.DefaultView, "no", "Percentage", Nothing)
            .ChartType = DataVisualization.Charting.SeriesChartType.Line
            .BorderWidth = 2
        End With
        chartSeries = Nothing
        ' The column series takes X from Numbers, 1 to 25 here, and Y from the Percentage that
        ' BuildFrequencyTables computed. The Average column is not plotted on either chart.
        chartSeries = Chart1.Series(1)
        With chartSeries
            .Name = "Percentage"
            .Points.DataBind(_firstColumnTable.DefaultView, "Numbers", "Percentage", Nothing)
            .ChartType = DataVisualization.Charting.SeriesChartType.Column
            .BorderWidth = 2
        End With
        chartSeries = Nothing
        ' Chart2's line series reads the same "no" and "Percentage" column names as Chart1's, but
        ' from _secondLineTable.
        chartSeries = Chart2.Series(0)
        With chartSeries
            .Name = "Average"
            .Points.DataBind(_secondLineTable.DefaultView, "no", "Percentage", Nothing)
            .ChartType = DataVisualization.Charting.SeriesChartType.Line
            .BorderWidth = 2
        End With
        chartSeries = Nothing
        ' The column series on Chart2 plots numbers 26 to 49, which fit inside the 25 to 50 X
        ' range set above.
        chartSeries = Chart2.Series(1)
        With chartSeries
            .Name = "Percentage"
            .Points.DataBind(_secondColumnTable.DefaultView, "Numbers", "Percentage", Nothing)
            .ChartType = DataVisualization.Charting.SeriesChartType.Column
            .BorderWidth = 2
        End With
        chartSeries = Nothing
    End Sub

    ''' <summary>
    ''' Runs on a click of DropDown2Item1. It only switches the visible tab and does not reload
    ''' files or rebuild tables or charts.
    ''' </summary>
    Private Sub ShowResultsPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDown2Item1.Click
        MainTabControl.SelectedTab = TabPage3
    End Sub

End Class
