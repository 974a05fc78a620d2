Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one row per ball to the two tables, balls 1 to 25 to the first table and 26 to 49 to
    ''' the second, each with its share of all draws and its rounded average gap. Both tables must
    ''' already exist and have the columns "no", "percentage" and "summary". Rows are only appended,
    ''' so rows already in either table stay, and calling this twice lists every ball twice.
    ''' </summary>
    Private Sub BuildResultRows()

        ' Any failure in this block lands in the single handler below. The handler does not remove
        ' rows already added, so a failure partway leaves a partial table.
        Try
            ' Integer divided by Integer with "/" gives a Double, and storing it in an Integer
            ' field rounds it. Half values round to the even neighbour: 300 / 37 = 8.1 becomes 8,
            ' 100 / 8 = 12.5 becomes 12, 300 / 40 = 7.5 becomes 8. A ball never drawn gives
            ' Infinity, which Math.Min caps at the draw count; with no draws at all the NaN
            ' result throws.
            _expectedGap1 = Math.Min(_firstFileDrawCount / _drawCount1, _firstFileDrawCount)
            ' All 49 gap fields are filled before the first NewRow further down. So the NaN case
            ' described above throws while both tables are still untouched, and the handler
            ' reports the error with no row added, unlike a failure inside the row blocks.
            _expectedGap2 = Math.Min(_firstFileDrawCount / _drawCount2, _firstFileDrawCount)
            ' The cap makes a ball drawn once and a ball never drawn look the same. With 300
            ' draws, 300 / 1 = 300, and 300 / 0 = Infinity, which Math.Min turns into 300, so the
            ' summary column alone cannot tell the two apart.
            _expectedGap3 = Math.Min(_firstFileDrawCount / _drawCount3, _firstFileDrawCount)
            ' The cap only limits from above. A negative count would give a negative gap that
            ' Math.Min leaves as it is: 300 / -3 = -100.
            _expectedGap4 = Math.Min(_firstFileDrawCount / _drawCount4, _firstFileDrawCount)
            ' If _firstFileDrawCount is 0 but a count is not, the gap is 0 / 5 = 0, and
            ' Math.Min(0, 0) is 0, so nothing throws. Only 0 / 0 gives NaN.
            _expectedGap5 = Math.Min(_firstFileDrawCount / _drawCount5, _firstFileDrawCount)
            _expectedGap6 = Math.Min(_firstFileDrawCount / _drawCount6, _firstFileDrawCount)
            _expectedGap7 = Math.Min(_firstFileDrawCount / _drawCount7, _firstFileDrawCount)
            _expectedGap8 = Math.Min(_firstFileDrawCount / _drawCount8, _firstFileDrawCount)
            _expectedGap9 = Math.Min(_firstFileDrawCount / _drawCount9, _firstFileDrawCount)
            ' Each line pairs the count field and the gap field of the same index. Nothing checks
            ' the pairing, so a mismatched suffix would give a ball another ball's gap without any
            ' error. The division is done in Double even when it comes out whole: 300 / 10 is 30.0
            ' before it is stored.
            _expectedGap10 = Math.Min(_firstFileDrawCount / _drawCount10, _firstFileDrawCount)
            ' Math.Min compares the unrounded quotient with the cap. With 300 draws, a count of 1
            ' gives exactly 300 and meets the cap, while any count of 2 or more gives 150 or less
            ' and is left alone.
            _expectedGap11 = Math.Min(_firstFileDrawCount / _drawCount11, _firstFileDrawCount)
            _expectedGap12 = Math.Min(_firstFileDrawCount / _drawCount12, _firstFileDrawCount)
            _expectedGap13 = Math.Min(_firstFileDrawCount / _drawCount13, _firstFileDrawCount)
            _expectedGap14 = Math.Min(_firstFileDrawCount / _drawCount14, _firstFileDrawCount)
            _expectedGap15 = Math.Min(_firstFileDrawCount / _drawCount15, _firstFileDrawCount)
            _expectedGap16 = Math.Min(_firstFileDrawCount / _drawCount16, _firstFileDrawCount)
            _expectedGap17 = Math.Min(_firstFileDrawCount / _drawCount17, _firstFileDrawCount)
            _expectedGap18 = Math.Min(_firstFileDrawCount / _drawCount18, _firstFileDrawCount)
            _expectedGap19 = Math.Min(_firstFileDrawCount / _drawCount19, _firstFileDrawCount)
            _expectedGap20 = Math.Min(_firstFileDrawCount / _drawCount20, _firstFileDrawCount)
            _expectedGap21 = Math.Min(_firstFileDrawCount / _drawCount21, _firstFileDrawCount)
            _expectedGap22 = Math.Min(_firstFileDrawCount / _drawCount22, _firstFileDrawCount)
            _expectedGap23 = Math.Min(_firstFileDrawCount / _drawCount23, _firstFileDrawCount)
            _expectedGap24 = Math.Min(_firstFileDrawCount / _drawCount24, _firstFileDrawCount)
            ' Nothing here keeps a count at or below the total. If a count is larger, the gap
            ' falls below 1 and rounds as usual: 300 / 400 = 0.75 becomes 1, and 300 / 700 = 0.43
            ' becomes 0.
            _expectedGap25 = Math.Min(_firstFileDrawCount / _drawCount25, _firstFileDrawCount)
            ' Gaps for balls 26 to 49 use the same total, _firstFileDrawCount, as balls 1 to 25.
            ' The shown code keeps no separate total for the second table, so the split into two
            ' tables does not change how any value is worked out.
            _expectedGap26 = Math.Min(_firstFileDrawCount / _drawCount26, _firstFileDrawCount)
            _expectedGap27 = Math.Min(_firstFileDrawCount / _drawCount27, _firstFileDrawCount)
            _expectedGap28 = Math.Min(_firstFileDrawCount / _drawCount28, _firstFileDrawCount)
            _expectedGap29 = Math.Min(_firstFileDrawCount / _drawCount29, _firstFileDrawCount)
            _expectedGap30 = Math.Min(_firstFileDrawCount / _drawCount30, _firstFileDrawCount)
            _expectedGap31 = Math.Min(_firstFileDrawCount / _drawCount31, _firstFileDrawCount)
            _expectedGap32 = Math.Min(_firstFileDrawCount / _drawCount32, _firstFileDrawCount)
            _expectedGap33 = Math.Min(_firstFileDrawCount / _drawCount33, _firstFileDrawCount)
            _expectedGap34 = Math.Min(_firstFileDrawCount / _drawCount34, _firstFileDrawCount)
            _expectedGap35 = Math.Min(_firstFileDrawCount / _drawCount35, _firstFileDrawCount)
            _expectedGap36 = Math.Min(_firstFileDrawCount / _drawCount36, _firstFileDrawCount)
            _expectedGap37 = Math.Min(_firstFileDrawCount / _drawCount37, _firstFileDrawCount)
            _expectedGap38 = Math.Min(_firstFileDrawCount / _drawCount38, _firstFileDrawCount)
            _expectedGap39 = Math.Min(_firstFileDrawCount / _drawCount39, _firstFileDrawCount)
            _expectedGap40 = Math.Min(_firstFileDrawCount / _drawCount40, _firstFileDrawCount)
            _expectedGap41 = Math.Min(_firstFileDrawCount / _drawCount41, _firstFileDrawCount)
            _expectedGap42 = Math.Min(_firstFileDrawCount / _drawCount42, _firstFileDrawCount)
            _expectedGap43 = Math.Min(_firstFileDrawCount / _drawCount43, _firstFileDrawCount)
            _expectedGap44 = Math.Min(_firstFileDrawCount / _drawCount44, _firstFileDrawCount)
            _expectedGap45 = Math.Min(_firstFileDrawCount / _drawCount45, _firstFileDrawCount)
            _expectedGap46 = Math.Min(_firstFileDrawCount / _drawCount46, _firstFileDrawCount)
            _expectedGap47 = Math.Min(_firstFileDrawCount / _drawCount47, _firstFileDrawCount)
            _expectedGap48 = Math.Min(_firstFileDrawCount / _drawCount48, _firstFileDrawCount)
            ' The gaps are snapshots taken once per call from the counts as they stand now. The
            ' row blocks copy them, so later changes to the count fields never reach rows already
            ' appended. Only another call, which appends a whole new set, shows new values.
            _expectedGap49 = Math.Min(_firstFileDrawCount / _drawCount49, _firstFileDrawCount)

            ' NewRow returns a row that is not yet attached to the table. It only becomes part of
            ' the table at Rows.Add. The same field is reused for every ball, which is why each
            ' row must be added before the field is assigned again.
            _firstRow = _firstLineTable.NewRow

            ' The ball number is written as a literal. Each block's literal, draw count field and
            ' gap field must all refer to the same ball.
            _firstRow("no") = 1
            ' Floating-point share of all draws, not rounded, so the value is a Double. For
            ' example, 37 appearances in 300 draws gives 12.333... When the total is 0, this
            ' divides by zero and yields Infinity or NaN instead of throwing. What that value
            ' becomes depends on the type of the column.
            _firstRow("percentage") = (_drawCount1 / _firstFileDrawCount) * 100
            ' Holds the already rounded Integer gap, roughly 100 divided by the percentage. For 37
            ' of 300 that is 8, next to a percentage of 12.33.
            _firstRow("summary") = _expectedGap1
            ' Rows.Add can throw if the row breaks a constraint of the table, for example a unique
            ' or primary key on "no" when the same ball is already listed.
            _firstLineTable.Rows.Add(_firstRow)

            ' Each block repeats the same four steps for the next ball. When the method ends,
            ' _firstRow still refers to the ball 25 row and _secondRow to the ball 49 row, both
            ' already in their tables, so a later write through either field changes that row.
            _firstRow = _firstLineTable.NewRow

            ' When both tables start empty, rows go in in code order. In the first table a row's
            ' index is the ball number minus 1, so ball 2 sits at index 1. In the second table
            ' ball 26 is at index 0, so there the index is the ball number minus 26.
            _firstRow("no") = 2
            ' The percentage is neither capped nor scaled. A count above the total gives more than
            ' 100, for example 310 of 300 gives 103.33. The 49 percentages add up to the sum of
            ' all counts divided by the total, times 100, which is 100 only when the counts sum to
            ' the total.
            _firstRow("percentage") = (_drawCount2 / _firstFileDrawCount) * 100
            ' The summary is copied from the gap field, not derived from this row's percentage. A
            ' change to the formula of either value has to be made where it is computed: in the
            ' gap block above for the summary, and in the percentage line of each of the 49
            ' blocks.
            _firstRow("summary") = _expectedGap2
            ' If this Add throws, ball 1 stays in the first table and balls 3 to 49 are never
            ' built. Control goes straight to the handler, so nothing after this point in the Try
            ' runs, including both AcceptChanges calls.
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 3
            ' Division comes before the multiplication by 100, both in Double, so small shares
            ' keep their fractions: 1 of 300 gives 0.00333 * 100 = 0.333...
            _firstRow("percentage") = (_drawCount3 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap3
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 4
            _firstRow("percentage") = (_drawCount4 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap4
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 5
            _firstRow("percentage") = (_drawCount5 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap5
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            ' The same rounding and cap apply to every ball, so summaries often tie. With 300
            ' draws, counts of 37 and 39 give 8.1 and 7.7, both stored as 8, while their
            ' percentages, 12.33 and 13, still differ.
            _firstRow("no") = 6
            _firstRow("percentage") = (_drawCount6 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap6
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 7
            _firstRow("percentage") = (_drawCount7 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap7
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 8
            _firstRow("percentage") = (_drawCount8 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap8
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 9
            _firstRow("percentage") = (_drawCount9 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap9
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 10
            _firstRow("percentage") = (_drawCount10 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap10
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 11
            _firstRow("percentage") = (_drawCount11 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap11
            ' Each row is filled completely before Rows.Add, so the table never holds a
            ' half-filled row for this ball. A column that no block sets would take its default
            ' value when the row is added.
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            ' A ball with a count of 0 still gets a row. With 300 draws its percentage is 0 / 300
            ' * 100 = 0, and through the cap its summary is 300.
            _firstRow("no") = 12
            _firstRow("percentage") = (_drawCount12 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap12
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 13
            _firstRow("percentage") = (_drawCount13 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap13
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 14
            _firstRow("percentage") = (_drawCount14 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap14
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            ' Columns are set by name. If a table lacks a column with one of these names, the
            ' DataRow indexer throws ArgumentException, which the handler below catches, leaving
            ' the rows added so far in place.
            _firstRow("no") = 15
            _firstRow("percentage") = (_drawCount15 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap15
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 16
            _firstRow("percentage") = (_drawCount16 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap16
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 17
            _firstRow("percentage") = (_drawCount17 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap17
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 18
            _firstRow("percentage") = (_drawCount18 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap18
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 19
            _firstRow("percentage") = (_drawCount19 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap19
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 20
            _firstRow("percentage") = (_drawCount20 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap20
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 21
            _firstRow("percentage") = (_drawCount21 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap21
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 22
            _firstRow("percentage") = (_drawCount22 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap22
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 23
            _firstRow("percentage") = (_drawCount23 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap23
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            _firstRow("no") = 24
            _firstRow("percentage") = (_drawCount24 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap24
            _firstLineTable.Rows.Add(_firstRow)

            _firstRow = _firstLineTable.NewRow

            ' Ball 25 closes the first table. Each call adds exactly 25 rows here and 24 to the
            ' second table, 49 in all. Two calls leave 50 rows in the first table, with ball 25
            ' listed twice.
            _firstRow("no") = 25
            _firstRow("percentage") = (_drawCount25 / _firstFileDrawCount) * 100
            _firstRow("summary") = _expectedGap25
            ' After this Add the first table has its full set for this call. Nothing below writes
            ' to it again except AcceptChanges, so a failure in the second table's blocks leaves
            ' all 25 first-table rows in place.
            _firstLineTable.Rows.Add(_firstRow)

            ' From ball 26 on, rows go to the second table through its own row field. The split
            ' between the tables is fixed at 25 and 26 by which table each block uses.
            _secondRow = _secondLineTable.NewRow

            ' From here on only the second table is written. Its row field is separate from
            ' _firstRow, so these blocks do not touch the first table's last row, ball 25.
            _secondRow("no") = 26
            ' The percentage for balls 26 to 49 divides by the same total as in the first table,
            ' so 30 appearances in 300 draws gives 10 in either table.
            _secondRow("percentage") = (_drawCount26 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap26
            ' Rows.Add checks only this table's own constraints. A key that is unique within each
            ' table does not stop a ball from appearing in both, but the literals here do not
            ' overlap: 1 to 25 in the first table and 26 to 49 in the second.
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 27
            _secondRow("percentage") = (_drawCount27 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap27
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 28
            _secondRow("percentage") = (_drawCount28 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap28
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 29
            _secondRow("percentage") = (_drawCount29 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap29
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            ' A failure at ball 30, for example a constraint breach in this Add, leaves 25 rows in
            ' the first table and 4 in the second, balls 26 to 29, all still in the Added state.
            _secondRow("no") = 30
            _secondRow("percentage") = (_drawCount30 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap30
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 31
            _secondRow("percentage") = (_drawCount31 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap31
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 32
            _secondRow("percentage") = (_drawCount32 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap32
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 33
            _secondRow("percentage") = (_drawCount33 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap33
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 34
            _secondRow("percentage") = (_drawCount34 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap34
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 35
            _secondRow("percentage") = (_drawCount35 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap35
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 36
            _secondRow("percentage") = (_drawCount36 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap36
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 37
            _secondRow("percentage") = (_drawCount37 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap37
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 38
            _secondRow("percentage") = (_drawCount38 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap38
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 39
            _secondRow("percentage") = (_drawCount39 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap39
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 40
            _secondRow("percentage") = (_drawCount40 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap40
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 41
            _secondRow("percentage") = (_drawCount41 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap41
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 42
            _secondRow("percentage") = (_drawCount42 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap42
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 43
            _secondRow("percentage") = (_drawCount43 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap43
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 44
            _secondRow("percentage") = (_drawCount44 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap44
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 45
            _secondRow("percentage") = (_drawCount45 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap45
            ' A throw here leaves balls 26 to 44 in the second table, which is 19 rows, along with
            ' all 25 rows in the first table.
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 46
            _secondRow("percentage") = (_drawCount46 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap46
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 47
            _secondRow("percentage") = (_drawCount47 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap47
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            _secondRow("no") = 48
            _secondRow("percentage") = (_drawCount48 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap48
            _secondLineTable.Rows.Add(_secondRow)

            _secondRow = _secondLineTable.NewRow

            ' Ball 49 is the last row. Its block must stay above the AcceptChanges calls, because
            ' any row added after them would keep the Added state.
            _secondRow("no") = 49
            _secondRow("percentage") = (_drawCount49 / _firstFileDrawCount) * 100
            _secondRow("summary") = _expectedGap49
            ' This is the last Rows.Add. Once it returns, control reaches the two AcceptChanges
            ' calls, so the two tables are committed together.
            _secondLineTable.Rows.Add(_secondRow)

            ' Marks every row in both tables as Unchanged. After this, GetChanges or a data
            ' adapter update no longer sees the new rows as additions. This line is reached only
            ' if all 49 rows were added. After a failure, the rows already added keep the state
            ' Added.
            _firstLineTable.AcceptChanges()
            ' AcceptChanges commits the whole table, not only the rows added in this call. Rows
            ' that other code marked Deleted are removed for good and edited rows lose their
            ' original values, so any code that needs those pending changes must read them before
            ' this method runs.
            _secondLineTable.AcceptChanges()
        Catch ex As Exception
            ' The same message is shown whatever the exception was, followed by the exception's
            ' own text. Rows added before the failure remain in the tables.
            MessageBox.Show("System might be busy. Please try again." & vbNewLine & ex.Message, Me.Text + " Error in calcprobabilities", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds 1 to a ball's tally when that ball is among the six current picks. Tallies are never
    ''' reset here, so each call adds on top of earlier calls.
    ''' </summary>
    Private Sub TallyPickedNumbers()

        ' A ball counts at most once per call, even if the same number sits in more than one pick
        ' field. Picks of 2, 2, 5, 9, 9, 9, for example, add 1 each to balls 2, 5 and 9. A pick
        ' outside 1 to 49, including a field still at its default of 0, matches no test and counts
        ' for nothing.
        If _pickedNumber1 = 1 Or _pickedNumber2 = 1 Or _pickedNumber3 = 1 Or _pickedNumber4 = 1 Or _pickedNumber5 = 1 Or _pickedNumber6 = 1 Then
            ' Integer overflow checks are on by default in Visual Basic. A tally that passed
            ' Integer.MaxValue would throw here instead of wrapping around.
            _hitTally1 = _hitTally1 + 1
        End If

        ' These tests use Or, not OrElse, so all six comparisons run even after one of them
        ' matches. Each comparison only reads a field, so the result is the same as with OrElse.
        ' Only the amount of work differs.
        If _pickedNumber1 = 2 Or _pickedNumber2 = 2 Or _pickedNumber3 = 2 Or _pickedNumber4 = 2 Or _pickedNumber5 = 2 Or _pickedNumber6 = 2 Then
            _hitTally2 = _hitTally2 + 1
        End If

        ' Each ball has its own If rather than an ElseIf chain, so one call can raise up to six
        ' tallies. Picks of 3, 3, 17, 50, 0, 49 raise the tallies of balls 3, 17 and 49 by one
        ' each, three in total, and leave every other tally as it was.
        If _pickedNumber1 = 3 Or _pickedNumber2 = 3 Or _pickedNumber3 = 3 Or _pickedNumber4 = 3 Or _pickedNumber5 = 3 Or _pickedNumber6 = 3 Then
            _hitTally3 = _hitTally3 + 1
        End If

        ' Only the pick fields are read and only the tally fields are written. The draw count
        ' fields are not touched, so BuildResultRows works from the same counts whether or not
        ' this method has run.
        If _pickedNumber1 = 4 Or _pickedNumber2 = 4 Or _pickedNumber3 = 4 Or _pickedNumber4 = 4 Or _pickedNumber5 = 4 Or _pickedNumber6 = 4 Then
            _hitTally4 = _hitTally4 + 1
        End If

        ' Each If tests one literal and raises the tally with the same suffix. Nothing ties the
        ' two together, so a block whose literal and suffix differ would credit a hit to the wrong
        ' ball with no error.
        If _pickedNumber1 = 5 Or _pickedNumber2 = 5 Or _pickedNumber3 = 5 Or _pickedNumber4 = 5 Or _pickedNumber5 = 5 Or _pickedNumber6 = 5 Then
            _hitTally5 = _hitTally5 + 1
        End If

        If _pickedNumber1 = 6 Or _pickedNumber2 = 6 Or _pickedNumber3 = 6 Or _pickedNumber4 = 6 Or _pickedNumber5 = 6 Or _pickedNumber6 = 6 Then
            _hitTally6 = _hitTally6 + 1
        End If

        If _pickedNumber1 = 7 Or _pickedNumber2 = 7 Or _pickedNumber3 = 7 Or _pickedNumber4 = 7 Or _pickedNumber5 = 7 Or _pickedNumber6 = 7 Then
            _hitTally7 = _hitTally7 + 1
        End If

        If _pickedNumber1 = 8 Or _pickedNumber2 = 8 Or _pickedNumber3 = 8 Or _pickedNumber4 = 8 Or _pickedNumber5 = 8 Or _pickedNumber6 = 8 Then
            _hitTally8 = _hitTally8 + 1
        End If

        If _pickedNumber1 = 9 Or _pickedNumber2 = 9 Or _pickedNumber3 = 9 Or _pickedNumber4 = 9 Or _pickedNumber5 = 9 Or _pickedNumber6 = 9 Then
            _hitTally9 = _hitTally9 + 1
        End If

        If _pickedNumber1 = 10 Or _pickedNumber2 = 10 Or _pickedNumber3 = 10 Or _pickedNumber4 = 10 Or _pickedNumber5 = 10 Or _pickedNumber6 = 10 Then
            _hitTally10 = _hitTally10 + 1
        End If

        If _pickedNumber1 = 11 Or _pickedNumber2 = 11 Or _pickedNumber3 = 11 Or _pickedNumber4 = 11 Or _pickedNumber5 = 11 Or _pickedNumber6 = 11 Then
            _hitTally11 = _hitTally11 + 1
        End If

        If _pickedNumber1 = 12 Or _pickedNumber2 = 12 Or _pickedNumber3 = 12 Or _pickedNumber4 = 12 Or _pickedNumber5 = 12 Or _pickedNumber6 = 12 Then
            _hitTally12 = _hitTally12 + 1
        End If

        If _pickedNumber1 = 13 Or _pickedNumber2 = 13 Or _pickedNumber3 = 13 Or _pickedNumber4 = 13 Or _pickedNumber5 = 13 Or _pickedNumber6 = 13 Then
            _hitTally13 = _hitTally13 + 1
        End If

        If _pickedNumber1 = 14 Or _pickedNumber2 = 14 Or _pickedNumber3 = 14 Or _pickedNumber4 = 14 Or _pickedNumber5 = 14 Or _pickedNumber6 = 14 Then
            _hitTally14 = _hitTally14 + 1
        End If

        If _pickedNumber1 = 15 Or _pickedNumber2 = 15 Or _pickedNumber3 = 15 Or _pickedNumber4 = 15 Or _pickedNumber5 = 15 Or _pickedNumber6 = 15 Then
            _hitTally15 = _hitTally15 + 1
        End If

        If _pickedNumber1 = 16 Or _pickedNumber2 = 16 Or _pickedNumber3 = 16 Or _pickedNumber4 = 16 Or _pickedNumber5 = 16 Or _pickedNumber6 = 16 Then
            _hitTally16 = _hitTally16 + 1
        End If

        If _pickedNumber1 = 17 Or _pickedNumber2 = 17 Or _pickedNumber3 = 17 Or _pickedNumber4 = 17 Or _pickedNumber5 = 17 Or _pickedNumber6 = 17 Then
            _hitTally17 = _hitTally17 + 1
        End If

        If _pickedNumber1 = 18 Or _pickedNumber2 = 18 Or _pickedNumber3 = 18 Or _pickedNumber4 = 18 Or _pickedNumber5 = 18 Or _pickedNumber6 = 18 Then
            _hitTally18 = _hitTally18 + 1
        End If

        If _pickedNumber1 = 19 Or _pickedNumber2 = 19 Or _pickedNumber3 = 19 Or _pickedNumber4 = 19 Or _pickedNumber5 = 19 Or _pickedNumber6 = 19 Then
            _hitTally19 = _hitTally19 + 1
        End If

        ' The order of the Ifs does not affect the outcome, because each one changes a different
        ' tally and none of them reads another tally.
        If _pickedNumber1 = 20 Or _pickedNumber2 = 20 Or _pickedNumber3 = 20 Or _pickedNumber4 = 20 Or _pickedNumber5 = 20 Or _pickedNumber6 = 20 Then
            _hitTally20 = _hitTally20 + 1
        End If

        If _pickedNumber1 = 21 Or _pickedNumber2 = 21 Or _pickedNumber3 = 21 Or _pickedNumber4 = 21 Or _pickedNumber5 = 21 Or _pickedNumber6 = 21 Then
            _hitTally21 = _hitTally21 + 1
        End If

        If _pickedNumber1 = 22 Or _pickedNumber2 = 22 Or _pickedNumber3 = 22 Or _pickedNumber4 = 22 Or _pickedNumber5 = 22 Or _pickedNumber6 = 22 Then
            _hitTally22 = _hitTally22 + 1
        End If

        If _pickedNumber1 = 23 Or _pickedNumber2 = 23 Or _pickedNumber3 = 23 Or _pickedNumber4 = 23 Or _pickedNumber5 = 23 Or _pickedNumber6 = 23 Then
            _hitTally23 = _hitTally23 + 1
        End If

        If _pickedNumber1 = 24 Or _pickedNumber2 = 24 Or _pickedNumber3 = 24 Or _pickedNumber4 = 24 Or _pickedNumber5 = 24 Or _pickedNumber6 = 24 Then
            _hitTally24 = _hitTally24 + 1
        End If

        If _pickedNumber1 = 25 Or _pickedNumber2 = 25 Or _pickedNumber3 = 25 Or _pickedNumber4 = 25 Or _pickedNumber5 = 25 Or _pickedNumber6 = 25 Then
            _hitTally25 = _hitTally25 + 1
        End If

        ' A negative pick matches none of the 49 literals, just like 0 or 50, so it is ignored
        ' without any message.
        If _pickedNumber1 = 26 Or _pickedNumber2 = 26 Or _pickedNumber3 = 26 Or _pickedNumber4 = 26 Or _pickedNumber5 = 26 Or _pickedNumber6 = 26 Then
            _hitTally26 = _hitTally26 + 1
        End If

        If _pickedNumber1 = 27 Or _pickedNumber2 = 27 Or _pickedNumber3 = 27 Or _pickedNumber4 = 27 Or _pickedNumber5 = 27 Or _pickedNumber6 = 27 Then
            _hitTally27 = _hitTally27 + 1
        End If

        If _pickedNumber1 = 28 Or _pickedNumber2 = 28 Or _pickedNumber3 = 28 Or _pickedNumber4 = 28 Or _pickedNumber5 = 28 Or _pickedNumber6 = 28 Then
            _hitTally28 = _hitTally28 + 1
        End If

        If _pickedNumber1 = 29 Or _pickedNumber2 = 29 Or _pickedNumber3 = 29 Or _pickedNumber4 = 29 Or _pickedNumber5 = 29 Or _pickedNumber6 = 29 Then
            _hitTally29 = _hitTally29 + 1
        End If

        If _pickedNumber1 = 30 Or _pickedNumber2 = 30 Or _pickedNumber3 = 30 Or _pickedNumber4 = 30 Or _pickedNumber5 = 30 Or _pickedNumber6 = 30 Then
            _hitTally30 = _hitTally30 + 1
        End If

        If _pickedNumber1 = 31 Or _pickedNumber2 = 31 Or _pickedNumber3 = 31 Or _pickedNumber4 = 31 Or _pickedNumber5 = 31 Or _pickedNumber6 = 31 Then
            _hitTally31 = _hitTally31 + 1
        End If

        If _pickedNumber1 = 32 Or _pickedNumber2 = 32 Or _pickedNumber3 = 32 Or _pickedNumber4 = 32 Or _pickedNumber5 = 32 Or _pickedNumber6 = 32 Then
            _hitTally32 = _hitTally32 + 1
        End If

        If _pickedNumber1 = 33 Or _pickedNumber2 = 33 Or _pickedNumber3 = 33 Or _pickedNumber4 = 33 Or _pickedNumber5 = 33 Or _pickedNumber6 = 33 Then
            _hitTally33 = _hitTally33 + 1
        End If

        If _pickedNumber1 = 34 Or _pickedNumber2 = 34 Or _pickedNumber3 = 34 Or _pickedNumber4 = 34 Or _pickedNumber5 = 34 Or _pickedNumber6 = 34 Then
            _hitTally34 = _hitTally34 + 1
        End If

        If _pickedNumber1 = 35 Or _pickedNumber2 = 35 Or _pickedNumber3 = 35 Or _pickedNumber4 = 35 Or _pickedNumber5 = 35 Or _pickedNumber6 = 35 Then
            _hitTally35 = _hitTally35 + 1
        End If

        If _pickedNumber1 = 36 Or _pickedNumber2 = 36 Or _pickedNumber3 = 36 Or _pickedNumber4 = 36 Or _pickedNumber5 = 36 Or _pickedNumber6 = 36 Then
            _hitTally36 = _hitTally36 + 1
        End If

        ' A pick in 1 to 49 always matches exactly one of these blocks, so six distinct picks in
        ' that range always raise exactly six tallies.
        If _pickedNumber1 = 37 Or _pickedNumber2 = 37 Or _pickedNumber3 = 37 Or _pickedNumber4 = 37 Or _pickedNumber5 = 37 Or _pickedNumber6 = 37 Then
            _hitTally37 = _hitTally37 + 1
        End If

        If _pickedNumber1 = 38 Or _pickedNumber2 = 38 Or _pickedNumber3 = 38 Or _pickedNumber4 = 38 Or _pickedNumber5 = 38 Or _pickedNumber6 = 38 Then
            _hitTally38 = _hitTally38 + 1
        End If

        If _pickedNumber1 = 39 Or _pickedNumber2 = 39 Or _pickedNumber3 = 39 Or _pickedNumber4 = 39 Or _pickedNumber5 = 39 Or _pickedNumber6 = 39 Then
            _hitTally39 = _hitTally39 + 1
        End If

        If _pickedNumber1 = 40 Or _pickedNumber2 = 40 Or _pickedNumber3 = 40 Or _pickedNumber4 = 40 Or _pickedNumber5 = 40 Or _pickedNumber6 = 40 Then
            _hitTally40 = _hitTally40 + 1
        End If

        If _pickedNumber1 = 41 Or _pickedNumber2 = 41 Or _pickedNumber3 = 41 Or _pickedNumber4 = 41 Or _pickedNumber5 = 41 Or _pickedNumber6 = 41 Then
            _hitTally41 = _hitTally41 + 1
        End If

        If _pickedNumber1 = 42 Or _pickedNumber2 = 42 Or _pickedNumber3 = 42 Or _pickedNumber4 = 42 Or _pickedNumber5 = 42 Or _pickedNumber6 = 42 Then
            _hitTally42 = _hitTally42 + 1
        End If

        If _pickedNumber1 = 43 Or _pickedNumber2 = 43 Or _pickedNumber3 = 43 Or _pickedNumber4 = 43 Or _pickedNumber5 = 43 Or _pickedNumber6 = 43 Then
            _hitTally43 = _hitTally43 + 1
        End If

        If _pickedNumber1 = 44 Or _pickedNumber2 = 44 Or _pickedNumber3 = 44 Or _pickedNumber4 = 44 Or _pickedNumber5 = 44 Or _pickedNumber6 = 44 Then
            _hitTally44 = _hitTally44 + 1
        End If

        If _pickedNumber1 = 45 Or _pickedNumber2 = 45 Or _pickedNumber3 = 45 Or _pickedNumber4 = 45 Or _pickedNumber5 = 45 Or _pickedNumber6 = 45 Then
            _hitTally45 = _hitTally45 + 1
        End If

        If _pickedNumber1 = 46 Or _pickedNumber2 = 46 Or _pickedNumber3 = 46 Or _pickedNumber4 = 46 Or _pickedNumber5 = 46 Or _pickedNumber6 = 46 Then
            _hitTally46 = _hitTally46 + 1
        End If

        If _pickedNumber1 = 47 Or _pickedNumber2 = 47 Or _pickedNumber3 = 47 Or _pickedNumber4 = 47 Or _pickedNumber5 = 47 Or _pickedNumber6 = 47 Then
            _hitTally47 = _hitTally47 + 1
        End If

        If _pickedNumber1 = 48 Or _pickedNumber2 = 48 Or _pickedNumber3 = 48 Or _pickedNumber4 = 48 Or _pickedNumber5 = 48 Or _pickedNumber6 = 48 Then
            _hitTally48 = _hitTally48 + 1
        End If

        ' The picks are left as they were, so two calls with the same picks count them twice. If
        ' ball 49 is picked, _hitTally49 goes up by 2.
        If _pickedNumber1 = 49 Or _pickedNumber2 = 49 Or _pickedNumber3 = 49 Or _pickedNumber4 = 49 Or _pickedNumber5 = 49 Or _pickedNumber6 = 49 Then
            _hitTally49 = _hitTally49 + 1
        End If

    End Sub

End Class
