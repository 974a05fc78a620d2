' Builds two stages of six-number rows when check boxes change. The first-source option copies
' rows from FilteredTable or SecondFilteredTable into _checkedTable, dropping any row where a
' column is one more than the column before it. The second-source option copies every row into
' _otherCheckedTable, and checking either source option disables the other. Three match options
' then thin whichever copy table the checked source option filled into the shared _matchTable,
' through BuildMatchTableA or BuildMatchTableB, each option with its own overlap threshold. A
' source option must be checked before a match option, and every stage reuses form-level fields
' for the six numbers and the counters.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles just the Checked and Unchecked states, so an Indeterminate state changes nothing.
    ''' </summary>
    Private Sub OnFirstSourceToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheck22.CheckedChanged
        If OptionCheck22.CheckState = CheckState.Checked Then
            ' Keeps the second-source option from being checked at the same time, so the match
            ' options, which test OptionCheck22 first, see one source at a time.
            OptionCheck21.Enabled = False
            ' Reset before the branch, so if neither OptionCheck20 nor OptionCheck19 is checked
            ' the caption shows 0 while _checkedTable keeps whatever rows it already held.
            _insertedCountA = 0
            ' OptionCheck20 takes precedence over OptionCheck19 in choosing the source table.
            If OptionCheck20.CheckState = CheckState.Checked Then
                ' Cleared before filling so the copy holds the current source alone. Rows are read
                ' by ordinals 0 to 5, so the source table's first six columns must be the six
                ' numbers in order.
                _checkedTable.Clear()
                Dim firstSourceReader = FilteredTable.CreateDataReader()
                While firstSourceReader.Read()
                    ' Reset for each row. It works as a flag, because the test below adds at most
                    ' one however many neighbouring pairs are consecutive.
                    _consecutiveMatches = 0
                    ' CInt throws if a cell holds DBNull or text that does not convert to Integer,
                    ' which stops the fill part way with the table half built.
                    _ticketNumber1 = CInt(firstSourceReader.GetValue(0))
                    _ticketNumber2 = CInt(firstSourceReader.GetValue(1))
                    _ticketNumber3 = CInt(firstSourceReader.GetValue(2))
                    _ticketNumber4 = CInt(firstSourceReader.GetValue(3))
                    _ticketNumber5 = CInt(firstSourceReader.GetValue(4))
                    _ticketNumber6 = CInt(firstSourceReader.GetValue(5))
                    ' Each column is compared with the one before it, in column order. Example: 3,
                    ' 4, 10, 20, 30, 40 has 4 = 3 + 1, so it is skipped. 1, 3, 5, 7, 9, 11 is
                    ' copied, and so is a row with 5 then 4 in neighbouring columns, because only
                    ' an ascending step of one counts.
                    If (_ticketNumber2 = _ticketNumber1 + 1 Or _ticketNumber3 = _ticketNumber2 + 1 Or _ticketNumber4 = _ticketNumber3 + 1 Or _ticketNumber5 = _ticketNumber4 + 1 Or _ticketNumber6 = _ticketNumber5 + 1) Then
                        _consecutiveMatches += 1
                    End If
                    If _consecutiveMatches = 0 Then
                        ' Counts the rows written to _checkedTable, not the rows read.
                        _insertedCountA += 1
                        _checkedRow = _checkedTable.NewRow()
                        ' Columns are written by name through StringResolver.Lookup with the same
                        ' six keys for every table here, so _checkedTable, _otherCheckedTable and
                        ' _matchTable must all define those columns.
                        _checkedRow.Item(StringResolver.Lookup(-1175622921)) = _ticketNumber1
                        _checkedRow.Item(StringResolver.Lookup(-1175623152)) = _ticketNumber2
                        _checkedRow.Item(StringResolver.Lookup(-1175622946)) = _ticketNumber3
                        _checkedRow.Item(StringResolver.Lookup(-1175623028)) = _ticketNumber4
                        _checkedRow.Item(StringResolver.Lookup(-1175622299)) = _ticketNumber5
                        _checkedRow.Item(StringResolver.Lookup(-1175622324)) = _ticketNumber6
                        _checkedTable.Rows.Add(_checkedRow)
                    End If
                End While
                ' Commits the added rows so they carry the Unchanged state instead of Added.
                _checkedTable.AcceptChanges()

            ElseIf OptionCheck19.CheckState = CheckState.Checked Then
                ' The same consecutive-number filter as above, applied to SecondFilteredTable.
                _checkedTable.Clear()
                Dim secondSourceReader = SecondFilteredTable.CreateDataReader()
                While secondSourceReader.Read()
                    _consecutiveMatches = 0
                    _ticketNumber1 = CInt(secondSourceReader.GetValue(0))
                    _ticketNumber2 = CInt(secondSourceReader.GetValue(1))
                    _ticketNumber3 = CInt(secondSourceReader.GetValue(2))
                    _ticketNumber4 = CInt(secondSourceReader.GetValue(3))
                    _ticketNumber5 = CInt(secondSourceReader.GetValue(4))
                    _ticketNumber6 = CInt(secondSourceReader.GetValue(5))
                    If (_ticketNumber2 = _ticketNumber1 + 1 Or _ticketNumber3 = _ticketNumber2 + 1 Or _ticketNumber4 = _ticketNumber3 + 1 Or _ticketNumber5 = _ticketNumber4 + 1 Or _ticketNumber6 = _ticketNumber5 + 1) Then
                        _consecutiveMatches += 1
                    End If
                    If _consecutiveMatches = 0 Then
                        _insertedCountA += 1
                        _checkedRow = _checkedTable.NewRow()
                        _checkedRow.Item(StringResolver.Lookup(-1175622921)) = _ticketNumber1
                        _checkedRow.Item(StringResolver.Lookup(-1175623152)) = _ticketNumber2
                        _checkedRow.Item(StringResolver.Lookup(-1175622946)) = _ticketNumber3
                        _checkedRow.Item(StringResolver.Lookup(-1175623028)) = _ticketNumber4
                        _checkedRow.Item(StringResolver.Lookup(-1175622299)) = _ticketNumber5
                        _checkedRow.Item(StringResolver.Lookup(-1175622324)) = _ticketNumber6
                        _checkedTable.Rows.Add(_checkedRow)
                    End If
                End While
                _checkedTable.AcceptChanges()
            End If

            ' One lookup gives the caption suffix for a count of exactly one, the other for any
            ' other count, including zero. Both branches enable the same two buttons and colour
            ' the same labels red, so the buttons are enabled even when nothing was copied.
            If _insertedCountA = 1 Then
                CaptionLabel05.Text = _insertedCountA.ToString & StringResolver.Lookup(-1175633219)
                ActionButton09.Enabled = True
                PageLabel04.ForeColor = Color.Red
                ActionButton11.Enabled = True
                PageLabel03.ForeColor = Color.Red
            Else
                CaptionLabel05.Text = _insertedCountA.ToString & StringResolver.Lookup(-1175633189)
                ActionButton09.Enabled = True
                PageLabel04.ForeColor = Color.Red
                ActionButton11.Enabled = True
                PageLabel03.ForeColor = Color.Red
            End If

        ElseIf OptionCheck22.CheckState = CheckState.Unchecked Then
            ' Unchecking restores the other source option and empties _checkedTable, but leaves
            ' _matchTable as it is; only unchecking a match option clears that table.
            OptionCheck21.Enabled = True
            ActionButton09.Enabled = False
            PageLabel04.ForeColor = Color.Black
            ActionButton11.Enabled = False
            PageLabel03.ForeColor = Color.Black
            CaptionLabel05.Text = String.Empty
            _checkedTable.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the first-source handler without the consecutive-number filter: every row read goes
    ''' into _otherCheckedTable and is counted in _insertedCountB.
    ''' </summary>
    Private Sub OnSecondSourceToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheck21.CheckedChanged
        If OptionCheck21.CheckState = CheckState.Checked Then
            OptionCheck22.Enabled = False
            _insertedCountB = 0
            If OptionCheck20.CheckState = CheckState.Checked Then
                _otherCheckedTable.Clear()
                Dim firstSourceReader = FilteredTable.CreateDataReader()
                While firstSourceReader.Read()
                    _ticketNumber1 = CInt(firstSourceReader.GetValue(0))
                    _ticketNumber2 = CInt(firstSourceReader.GetValue(1))
                    _ticketNumber3 = CInt(firstSourceReader.GetValue(2))
                    _ticketNumber4 = CInt(firstSourceReader.GetValue(3))
                    _ticketNumber5 = CInt(firstSourceReader.GetValue(4))
                    _ticketNumber6 = CInt(firstSourceReader.GetValue(5))
                    ' Incremented for every row read, so _insertedCountB ends equal to the source
                    ' table's row count.
                    _insertedCountB += 1
                    _otherCheckedRow = _otherCheckedTable.NewRow()
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622921)) = _ticketNumber1
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175623152)) = _ticketNumber2
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622946)) = _ticketNumber3
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175623028)) = _ticketNumber4
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622299)) = _ticketNumber5
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622324)) = _ticketNumber6
                    _otherCheckedTable.Rows.Add(_otherCheckedRow)
                End While
                ' Commits the added rows so they carry the Unchanged state.
                _otherCheckedTable.AcceptChanges()

            ElseIf OptionCheck19.CheckState = CheckState.Checked Then
                _otherCheckedTable.Clear()
                Dim secondSourceReader = SecondFilteredTable.CreateDataReader()
                While secondSourceReader.Read()
                    _ticketNumber1 = CInt(secondSourceReader.GetValue(0))
                    _ticketNumber2 = CInt(secondSourceReader.GetValue(1))
                    _ticketNumber3 = CInt(secondSourceReader.GetValue(2))
                    _ticketNumber4 = CInt(secondSourceReader.GetValue(3))
                    _ticketNumber5 = CInt(secondSourceReader.GetValue(4))
                    _ticketNumber6 = CInt(secondSourceReader.GetValue(5))
                    _insertedCountB += 1
                    _otherCheckedRow = _otherCheckedTable.NewRow()
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622921)) = _ticketNumber1
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175623152)) = _ticketNumber2
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622946)) = _ticketNumber3
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175623028)) = _ticketNumber4
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622299)) = _ticketNumber5
                    _otherCheckedRow.Item(StringResolver.Lookup(-1175622324)) = _ticketNumber6
                    _otherCheckedTable.Rows.Add(_otherCheckedRow)
                End While
                _otherCheckedTable.AcceptChanges()
            End If

            ' The same caption choice as for the first source: one suffix for exactly one row, the
            ' other for any other count. The buttons are enabled either way.
            If _insertedCountB = 1 Then
                CaptionLabel05.Text = _insertedCountB.ToString & StringResolver.Lookup(-1175633219)
                ActionButton09.Enabled = True
                PageLabel04.ForeColor = Color.Red
                ActionButton11.Enabled = True
                PageLabel03.ForeColor = Color.Red
            Else
                CaptionLabel05.Text = _insertedCountB.ToString & StringResolver.Lookup(-1175633189)
                ActionButton09.Enabled = True
                PageLabel04.ForeColor = Color.Red
                ActionButton11.Enabled = True
                PageLabel03.ForeColor = Color.Red
            End If

        ElseIf OptionCheck21.CheckState = CheckState.Unchecked Then
            ' Re-enables the first-source option and empties _otherCheckedTable; _matchTable is
            ' not touched here.
            OptionCheck22.Enabled = True
            ActionButton09.Enabled = False
            PageLabel04.ForeColor = Color.Black
            ActionButton11.Enabled = False
            PageLabel03.ForeColor = Color.Black
            CaptionLabel05.Text = String.Empty
            _otherCheckedTable.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Greedy thinning of _checkedTable into _matchTable: each row is kept only if it shares no
    ''' more than _matchThreshold numbers with every row kept before it. _keptCount ends as the
    ''' number of rows added in this run.
    ''' </summary>
    Private Sub BuildMatchTableA()
        ' _rowIndex counts the rows read, so the first one can be kept without any comparison.
        _rowIndex = 0
        Dim rowReader = _checkedTable.CreateDataReader()
        _keptCount = 0
        While rowReader.Read()
            _rowIndex += 1
            _rowNumber1 = CInt(rowReader.GetValue(0))
            _rowNumber2 = CInt(rowReader.GetValue(1))
            _rowNumber3 = CInt(rowReader.GetValue(2))
            _rowNumber4 = CInt(rowReader.GetValue(3))
            _rowNumber5 = CInt(rowReader.GetValue(4))
            _rowNumber6 = CInt(rowReader.GetValue(5))
            ' The first row is added without looking at _matchTable. This method does not clear
            ' _matchTable, so rows left from an earlier build stay and take part in later
            ' comparisons.
            If _rowIndex = 1 Then
                _keptCount += 1
                _matchRow = _matchTable.NewRow()
                _matchRow.Item(StringResolver.Lookup(-1175622921)) = _rowNumber1
                _matchRow.Item(StringResolver.Lookup(-1175623152)) = _rowNumber2
                _matchRow.Item(StringResolver.Lookup(-1175622946)) = _rowNumber3
                _matchRow.Item(StringResolver.Lookup(-1175623028)) = _rowNumber4
                _matchRow.Item(StringResolver.Lookup(-1175622299)) = _rowNumber5
                _matchRow.Item(StringResolver.Lookup(-1175622324)) = _rowNumber6
                _matchTable.Rows.Add(_matchRow)
            ElseIf _rowIndex > 1 Then
                ' Counts kept rows that overlap the candidate by more than the threshold; the
                ' candidate survives only if this stays 0.
                _qualifyingRowCount = 0
                ' Scans every row now in _matchTable, including rows added earlier in this run,
                ' and does not stop at the first conflict.
                Dim matchReader = _matchTable.CreateDataReader()
                While matchReader.Read()
                    ' Reset for each kept row, so the overlap is measured against one kept row at
                    ' a time.
                    _matchedNumberCount = 0
                    _compareNumber1 = CInt(matchReader.GetValue(0))
                    _compareNumber2 = CInt(matchReader.GetValue(1))
                    _compareNumber3 = CInt(matchReader.GetValue(2))
                    _compareNumber4 = CInt(matchReader.GetValue(3))
                    _compareNumber5 = CInt(matchReader.GetValue(4))
                    _compareNumber6 = CInt(matchReader.GetValue(5))
                    ' When _wantedFirstNumber is greater than zero, the candidate's first number is
                    ' not counted, so the overlap ranges 0 to 5 instead of 0 to 6. The comparison
                    ' is late-bound because the field is declared As Object.
                    If _wantedFirstNumber > 0 Then
                        If (_rowNumber2 = _compareNumber1 Or _rowNumber2 = _compareNumber2 Or _rowNumber2 = _compareNumber3 Or _rowNumber2 = _compareNumber4 Or _rowNumber2 = _compareNumber5 Or _rowNumber2 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber3 = _compareNumber1 Or _rowNumber3 = _compareNumber2 Or _rowNumber3 = _compareNumber3 Or _rowNumber3 = _compareNumber4 Or _rowNumber3 = _compareNumber5 Or _rowNumber3 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber4 = _compareNumber1 Or _rowNumber4 = _compareNumber2 Or _rowNumber4 = _compareNumber3 Or _rowNumber4 = _compareNumber4 Or _rowNumber4 = _compareNumber5 Or _rowNumber4 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber5 = _compareNumber1 Or _rowNumber5 = _compareNumber2 Or _rowNumber5 = _compareNumber3 Or _rowNumber5 = _compareNumber4 Or _rowNumber5 = _compareNumber5 Or _rowNumber5 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber6 = _compareNumber1 Or _rowNumber6 = _compareNumber2 Or _rowNumber6 = _compareNumber3 Or _rowNumber6 = _compareNumber4 Or _rowNumber6 = _compareNumber5 Or _rowNumber6 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                    Else
                        ' Counts each candidate position whose value appears anywhere in the kept
                        ' row, giving 0 to 6. A value repeated in the candidate is counted once
                        ' per position; a value repeated in the kept row is counted once.
                        If (_rowNumber1 = _compareNumber1 Or _rowNumber1 = _compareNumber2 Or _rowNumber1 = _compareNumber3 Or _rowNumber1 = _compareNumber4 Or _rowNumber1 = _compareNumber5 Or _rowNumber1 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber2 = _compareNumber1 Or _rowNumber2 = _compareNumber2 Or _rowNumber2 = _compareNumber3 Or _rowNumber2 = _compareNumber4 Or _rowNumber2 = _compareNumber5 Or _rowNumber2 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber3 = _compareNumber1 Or _rowNumber3 = _compareNumber2 Or _rowNumber3 = _compareNumber3 Or _rowNumber3 = _compareNumber4 Or _rowNumber3 = _compareNumber5 Or _rowNumber3 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber4 = _compareNumber1 Or _rowNumber4 = _compareNumber2 Or _rowNumber4 = _compareNumber3 Or _rowNumber4 = _compareNumber4 Or _rowNumber4 = _compareNumber5 Or _rowNumber4 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber5 = _compareNumber1 Or _rowNumber5 = _compareNumber2 Or _rowNumber5 = _compareNumber3 Or _rowNumber5 = _compareNumber4 Or _rowNumber5 = _compareNumber5 Or _rowNumber5 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber6 = _compareNumber1 Or _rowNumber6 = _compareNumber2 Or _rowNumber6 = _compareNumber3 Or _rowNumber6 = _compareNumber4 Or _rowNumber6 = _compareNumber5 Or _rowNumber6 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                    End If
                    ' Example with _matchThreshold 2 and kept row 1, 2, 3, 4, 5, 6: candidate 1,
                    ' 2, 3, 10, 11, 12 overlaps by 3 and is rejected. Candidate 1, 2, 10, 11, 12,
                    ' 13 overlaps by 2, which is not greater than 2, so it is kept unless another
                    ' kept row conflicts.
                    If _matchedNumberCount > _matchThreshold Then
                        _qualifyingRowCount += 1
                    End If
                End While
                ' Closed before the table is changed below and before the next candidate opens a
                ' new reader.
                matchReader.Close()
                ' A kept row becomes a comparison target for every later candidate, so the result
                ' depends on row order in the copy table: of two rows that overlap too much, the
                ' earlier one wins.
                If _qualifyingRowCount = 0 Then
                    _keptCount += 1
                    _matchRow = _matchTable.NewRow()
                    _matchRow.Item(StringResolver.Lookup(-1175622921)) = _rowNumber1
                    _matchRow.Item(StringResolver.Lookup(-1175623152)) = _rowNumber2
                    _matchRow.Item(StringResolver.Lookup(-1175622946)) = _rowNumber3
                    _matchRow.Item(StringResolver.Lookup(-1175623028)) = _rowNumber4
                    _matchRow.Item(StringResolver.Lookup(-1175622299)) = _rowNumber5
                    _matchRow.Item(StringResolver.Lookup(-1175622324)) = _rowNumber6
                    _matchTable.Rows.Add(_matchRow)
                End If
            End If
        End While
        ' Commits the rows added in this run.
        _matchTable.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The same greedy thinning as BuildMatchTableA, but reading _otherCheckedTable. Both methods
    ''' write to the same _matchTable and share _matchThreshold, _keptCount and the scratch fields,
    ''' so only one should run per build.
    ''' </summary>
    Private Sub BuildMatchTableB()
        _rowIndex = 0
        Dim rowReader = _otherCheckedTable.CreateDataReader()
        _keptCount = 0
        While rowReader.Read()
            _rowIndex += 1
            _rowNumber1 = CInt(rowReader.GetValue(0))
            _rowNumber2 = CInt(rowReader.GetValue(1))
            _rowNumber3 = CInt(rowReader.GetValue(2))
            _rowNumber4 = CInt(rowReader.GetValue(3))
            _rowNumber5 = CInt(rowReader.GetValue(4))
            _rowNumber6 = CInt(rowReader.GetValue(5))
            If _rowIndex = 1 Then
                _keptCount += 1
                _matchRow = _matchTable.NewRow()
                _matchRow.Item(StringResolver.Lookup(-1175622921)) = _rowNumber1
                _matchRow.Item(StringResolver.Lookup(-1175623152)) = _rowNumber2
                _matchRow.Item(StringResolver.Lookup(-1175622946)) = _rowNumber3
                _matchRow.Item(StringResolver.Lookup(-1175623028)) = _rowNumber4
                _matchRow.Item(StringResolver.Lookup(-1175622299)) = _rowNumber5
                _matchRow.Item(StringResolver.Lookup(-1175622324)) = _rowNumber6
                _matchTable.Rows.Add(_matchRow)
            ElseIf _rowIndex > 1 Then
                _qualifyingRowCount = 0
                Dim matchReader = _matchTable.CreateDataReader()
                While matchReader.Read()
                    _matchedNumberCount = 0
                    _compareNumber1 = CInt(matchReader.GetValue(0))
                    _compareNumber2 = CInt(matchReader.GetValue(1))
                    _compareNumber3 = CInt(matchReader.GetValue(2))
                    _compareNumber4 = CInt(matchReader.GetValue(3))
                    _compareNumber5 = CInt(matchReader.GetValue(4))
                    _compareNumber6 = CInt(matchReader.GetValue(5))
                    ' Leaves out the candidate's first number in the same way as BuildMatchTableA.
                    If _wantedFirstNumber > 0 Then
                        If (_rowNumber2 = _compareNumber1 Or _rowNumber2 = _compareNumber2 Or _rowNumber2 = _compareNumber3 Or _rowNumber2 = _compareNumber4 Or _rowNumber2 = _compareNumber5 Or _rowNumber2 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber3 = _compareNumber1 Or _rowNumber3 = _compareNumber2 Or _rowNumber3 = _compareNumber3 Or _rowNumber3 = _compareNumber4 Or _rowNumber3 = _compareNumber5 Or _rowNumber3 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber4 = _compareNumber1 Or _rowNumber4 = _compareNumber2 Or _rowNumber4 = _compareNumber3 Or _rowNumber4 = _compareNumber4 Or _rowNumber4 = _compareNumber5 Or _rowNumber4 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber5 = _compareNumber1 Or _rowNumber5 = _compareNumber2 Or _rowNumber5 = _compareNumber3 Or _rowNumber5 = _compareNumber4 Or _rowNumber5 = _compareNumber5 Or _rowNumber5 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber6 = _compareNumber1 Or _rowNumber6 = _compareNumber2 Or _rowNumber6 = _compareNumber3 Or _rowNumber6 = _compareNumber4 Or _rowNumber6 = _compareNumber5 Or _rowNumber6 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                    Else
                        If (_rowNumber1 = _compareNumber1 Or _rowNumber1 = _compareNumber2 Or _rowNumber1 = _compareNumber3 Or _rowNumber1 = _compareNumber4 Or _rowNumber1 = _compareNumber5 Or _rowNumber1 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber2 = _compareNumber1 Or _rowNumber2 = _compareNumber2 Or _rowNumber2 = _compareNumber3 Or _rowNumber2 = _compareNumber4 Or _rowNumber2 = _compareNumber5 Or _rowNumber2 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber3 = _compareNumber1 Or _rowNumber3 = _compareNumber2 Or _rowNumber3 = _compareNumber3 Or _rowNumber3 = _compareNumber4 Or _rowNumber3 = _compareNumber5 Or _rowNumber3 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber4 = _compareNumber1 Or _rowNumber4 = _compareNumber2 Or _rowNumber4 = _compareNumber3 Or _rowNumber4 = _compareNumber4 Or _rowNumber4 = _compareNumber5 Or _rowNumber4 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber5 = _compareNumber1 Or _rowNumber5 = _compareNumber2 Or _rowNumber5 = _compareNumber3 Or _rowNumber5 = _compareNumber4 Or _rowNumber5 = _compareNumber5 Or _rowNumber5 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                        If (_rowNumber6 = _compareNumber1 Or _rowNumber6 = _compareNumber2 Or _rowNumber6 = _compareNumber3 Or _rowNumber6 = _compareNumber4 Or _rowNumber6 = _compareNumber5 Or _rowNumber6 = _compareNumber6) Then
                            _matchedNumberCount += 1
                        End If
                    End If
                    If _matchedNumberCount > _matchThreshold Then
                        _qualifyingRowCount += 1
                    End If
                End While
                ' Closed before _matchTable gets the new row.
                matchReader.Close()
                If _qualifyingRowCount = 0 Then
                    _keptCount += 1
                    _matchRow = _matchTable.NewRow()
                    _matchRow.Item(StringResolver.Lookup(-1175622921)) = _rowNumber1
                    _matchRow.Item(StringResolver.Lookup(-1175623152)) = _rowNumber2
                    _matchRow.Item(StringResolver.Lookup(-1175622946)) = _rowNumber3
                    _matchRow.Item(StringResolver.Lookup(-1175623028)) = _rowNumber4
                    _matchRow.Item(StringResolver.Lookup(-1175622299)) = _rowNumber5
                    _matchRow.Item(StringResolver.Lookup(-1175622324)) = _rowNumber6
                    _matchTable.Rows.Add(_matchRow)
                End If
            End If
        End While
        ' Commits the rows added in this run.
        _matchTable.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The three match options differ only in their thresholds. Each disables the other two while
    ''' checked, so one build at a time feeds _matchTable.
    ''' </summary>
    Private Sub OnMatchOptionOneToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableCheckBox.CheckedChanged
        If EnableCheckBox.CheckState = CheckState.Checked Then
            OptionCheck23.Enabled = False
            OptionCheck24.Enabled = False
            ' The threshold and the kept count are reset first, so a value from another option or
            ' an earlier build cannot carry over. If neither source option is checked, no build
            ' runs here and the caption shows 0.
            _matchThreshold = 0
            _keptCount = 0
            ' OptionCheck22 is tested first, so _checkedTable is thinned whenever the first source
            ' is checked.
            If OptionCheck22.CheckState = CheckState.Checked Then
                ' Larger copy tables get a threshold one lower, which allows less overlap.
                ' Example: 7,999 rows gives 2, so a candidate sharing 3 numbers with a kept row is
                ' rejected; 8,000 rows gives 1, so 2 shared numbers already reject it. The ElseIf
                ' covers the rest of the range, so one of the two values is set.
                If _checkedTable.Rows.Count < 8000 Then
                    _matchThreshold = 2
                ElseIf _checkedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 1
                End If
                ' The source option decides which copy table is thinned; the caption then shows
                ' the kept count from _keptCount.
                BuildMatchTableA()
            ElseIf OptionCheck21.CheckState = CheckState.Checked Then
                If _otherCheckedTable.Rows.Count < 8000 Then
                    _matchThreshold = 2
                ElseIf _otherCheckedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 1
                End If
                BuildMatchTableB()
            End If
            ' ActionButton15 is enabled in both branches, including when no build ran and
            ' _keptCount is 0.
            If _keptCount = 1 Then
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633219)
                ActionButton15.Enabled = True
            Else
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633189)
                ActionButton15.Enabled = True
            End If
        ElseIf EnableCheckBox.CheckState = CheckState.Unchecked Then
            ' Unchecking re-enables the other match options and clears _matchTable, so the next
            ' build starts from an empty table.
            OptionCheck23.Enabled = True
            OptionCheck24.Enabled = True
            ActionButton15.Enabled = False
            CaptionLabel06.Text = String.Empty
            _matchTable.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the first match option, but with a threshold of 3 below 8,000 rows and 2 from
    ''' 8,000 up, so more overlap is allowed.
    ''' </summary>
    Private Sub OnMatchOptionTwoToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheck23.CheckedChanged
        If OptionCheck23.CheckState = CheckState.Checked Then
            EnableCheckBox.Enabled = False
            OptionCheck24.Enabled = False
            _matchThreshold = 0
            _keptCount = 0
            If OptionCheck22.CheckState = CheckState.Checked Then
                ' Example: with 5,000 rows, a candidate sharing 3 numbers with a kept row survives
                ' and one sharing 4 is rejected.
                If _checkedTable.Rows.Count < 8000 Then
                    _matchThreshold = 3
                ElseIf _checkedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 2
                End If
                BuildMatchTableA()
            ElseIf OptionCheck21.CheckState = CheckState.Checked Then
                If _otherCheckedTable.Rows.Count < 8000 Then
                    _matchThreshold = 3
                ElseIf _otherCheckedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 2
                End If
                BuildMatchTableB()
            End If
            ' Same caption choice as the other match options; ActionButton15 is enabled whatever
            ' the count.
            If _keptCount = 1 Then
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633219)
                ActionButton15.Enabled = True
            Else
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633189)
                ActionButton15.Enabled = True
            End If

        ElseIf OptionCheck23.CheckState = CheckState.Unchecked Then
            ' Re-enables the other two match options so a different threshold can be tried.
            EnableCheckBox.Enabled = True
            OptionCheck24.Enabled = True
            ActionButton15.Enabled = False
            CaptionLabel06.Text = String.Empty
            ' Emptied so a later build does not compare against rows kept under this option's
            ' threshold.
            _matchTable.Clear()
        End If
    End Sub

    ''' <summary>
    ''' The loosest of the three options: a threshold of 4 below 8,000 rows and 3 from 8,000 up.
    ''' With _wantedFirstNumber above zero the overlap tops out at 5, so threshold 4 rejects a
    ''' candidate only when all five counted numbers appear in one kept row.
    ''' </summary>
    Private Sub OnMatchOptionThreeToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheck24.CheckedChanged
        If OptionCheck24.CheckState = CheckState.Checked Then
            EnableCheckBox.Enabled = False
            OptionCheck23.Enabled = False
            _matchThreshold = 0
            _keptCount = 0
            If OptionCheck22.CheckState = CheckState.Checked Then
                ' Example: with 8,000 rows the threshold is 3, so a candidate sharing 4 numbers
                ' with a kept row is rejected and one sharing 3 is kept.
                If _checkedTable.Rows.Count < 8000 Then
                    _matchThreshold = 4
                ElseIf _checkedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 3
                End If
                BuildMatchTableA()
            ElseIf OptionCheck21.CheckState = CheckState.Checked Then
                If _otherCheckedTable.Rows.Count < 8000 Then
                    _matchThreshold = 4
                ElseIf _otherCheckedTable.Rows.Count >= 8000 Then
                    _matchThreshold = 3
                End If
                BuildMatchTableB()
            End If
            ' Same caption choice as the other match options, with the button enabled in both
            ' branches.
            If _keptCount = 1 Then
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633219)
                ActionButton15.Enabled = True
            Else
                CaptionLabel06.Text = _keptCount.ToString & StringResolver.Lookup(-1175633189)
                ActionButton15.Enabled = True
            End If
        ElseIf OptionCheck24.CheckState = CheckState.Unchecked Then
            EnableCheckBox.Enabled = True
            OptionCheck23.Enabled = True
            ActionButton15.Enabled = False
            CaptionLabel06.Text = String.Empty
            ' Clears the thinned rows so the next match option starts from an empty _matchTable.
            _matchTable.Clear()
        End If
    End Sub


End Class
