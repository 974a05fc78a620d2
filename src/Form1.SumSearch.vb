' Drives three parts of the form: a search of a comma-style draw file for six-number rows with a
' chosen total, a filter that copies rows from ResultTable into HistoryTable, and the check boxes
' that record which balls are picked. ToggleModeInput sets _filterMode, and LoadDrawFile reads it
' to choose the parity test and the file to open. LoadDrawFile parses the file and appends matches
' to SourceTable. FilterHistory reads ResultTable and refuses a first number whose ball is picked
' in Number1 to Number19. Those fields are kept current by the SetPickedNumber handlers. The
' handlers share state only through form fields, and each search clears its target table before
' refilling it.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Responds to both directions of the check box; the Indeterminate state matches neither branch
    ''' and leaves everything as it was.
    ''' </summary>
    Private Sub ToggleModeInput(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck17.CheckedChanged
        ' Checking sets mode 1, the odd-total mode in LoadDrawFile, and enables ActionButton03
        ' with its label turned red. Unchecking clears the label and disables the button but does
        ' not assign _filterMode, which keeps its current value.
        If OptionCheck17.CheckState = CheckState.Checked Then
            _filterMode = 1
            Label1.Text = StringResolver.Lookup(-1175631905)
            ActionButton03.Enabled = True
            PageLabel13.ForeColor = Color.Red
        ElseIf OptionCheck17.CheckState = CheckState.Unchecked Then
            Label1.Text = String.Empty
            ActionButton03.Enabled = False
            PageLabel13.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Finds the file draws whose six numbers add up to the total typed in RichTextBox1. The
    ''' total must lie between 21 and 279 and have the parity the mode demands. Each rejection shows
    ''' a message, puts a default back in the box and exits before the table is touched.
    ''' </summary>
    Private Sub LoadDrawFile(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        ' The text is compared with numbers directly, so VB converts it to a number first. Text
        ' that cannot be converted, such as "abc" or an empty box, throws, and the Catch below
        ' gives the same rejection as an out-of-range value.
        Try
            If RichTextBox1.Text < 21 Or RichTextBox1.Text > 279 Then
                MessageBox.Show(StringResolver.Lookup(-1175631896), Me.Text + StringResolver.Lookup(-1175632036), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' 149 is odd and within range, so it passes the odd-mode test in modes 1, 3 and 5.
                ' In modes 0, 2, 4 and 6 the next click would fail the parity check and replace it
                ' with 148.
                RichTextBox1.Text = 149
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(StringResolver.Lookup(-1175631896), Me.Text + StringResolver.Lookup(-1175632036), MessageBoxButtons.OK, MessageBoxIcon.Error)
            RichTextBox1.Text = 149
            Exit Sub
        End Try

        ' Modes 0, 2, 4 and 6 accept only even totals, and modes 1, 3 and 5 accept only odd ones.
        ' Any other mode value skips the parity test. For example, in mode 1 a total of 150 is
        ' refused here and the box is set to 149.
        If _filterMode = 0 Or _filterMode = 2 Or _filterMode = 4 Or _filterMode = 6 Then
            If RichTextBox1.Text Mod 2 = 1 Then
                MessageBox.Show(StringResolver.Lookup(-1175632049), Me.Text + StringResolver.Lookup(-1175632036), MessageBoxButtons.OK, MessageBoxIcon.Error)
                RichTextBox1.Text = 148
                Exit Sub
            End If
        ElseIf _filterMode = 1 Or _filterMode = 3 Or _filterMode = 5 Then
            If RichTextBox1.Text Mod 2 = 0 Then
                MessageBox.Show(StringResolver.Lookup(-1175632694), Me.Text + StringResolver.Lookup(-1175632036), MessageBoxButtons.OK, MessageBoxIcon.Error)
                RichTextBox1.Text = 149
                Exit Sub
            End If
        End If

        ' The table is cleared only after every check has passed, so a rejected total leaves the
        ' previous results on screen.
        SourceTable.Clear()

        Button1.Enabled = False


        ' Only mode 1 chooses the file here, splitting at 149/150. A total of 119 takes the first
        ' suffix and 200 takes the second. The range check above guarantees one branch matches. In
        ' every other mode _fileSuffix keeps whatever value it already had.
        If _filterMode = 1 Then
            If RichTextBox1.Text > 0 And RichTextBox1.Text < 150 Then
                _fileSuffix = StringResolver.Lookup(-1175632830)
            ElseIf RichTextBox1.Text > 149 And RichTextBox1.Text < 280 Then
                _fileSuffix = StringResolver.Lookup(-1175632781)
            End If
        End If

        ' Reset before parsing so the count reflects only this file pass.
        _sumMatchCount = 0

        ' The suffix is concatenated straight onto the startup folder with no separator added, and
        ' ToString gives back that same path string for the parser.
        Dim combinationFile As New FileInfo(Application.StartupPath & _fileSuffix)
        _filePath = combinationFile.ToString
        _targetSum = RichTextBox1.Text

        ' The Using block disposes the parser and releases the file even when a line throws. The
        ' per-line Try below lets the loop go on to the next line.
        Using parser As New FileIO.TextFieldParser(_filePath)
            parser.SetDelimiters(StringResolver.Lookup(-1175632796))
            parser.TrimWhiteSpace = True

            While Not parser.EndOfData
                Try

                    ' Only the first six fields are read, and extra fields on a line are ignored.
                    ' A line with fewer than six fields, or a field that is not an integer, throws
                    ' and falls to the Catch below.
                    Dim fields As String() = parser.ReadFields()
                    _firstNumber = CInt(fields.GetValue(0))
                    _secondNumber = CInt(fields.GetValue(1))
                    _thirdNumber = CInt(fields.GetValue(2))
                    _fourthNumber = CInt(fields.GetValue(3))
                    _fifthNumber = CInt(fields.GetValue(4))
                    _sixthNumber = CInt(fields.GetValue(5))

                    _numberSum = _firstNumber + _secondNumber + _thirdNumber + _fourthNumber + _fifthNumber + _sixthNumber
                    If _numberSum = _targetSum Then
                        _sumMatchCount = _sumMatchCount + 1

                        ' NewRow builds a detached row with SourceTable's columns. It joins the
                        ' table only at Rows.Add, so a failure between the two adds nothing.
                        _drawRow = SourceTable.NewRow

                        ' These six column keys are the same ones FilterHistory uses for
                        ' HistoryTable, so both tables have matching column names.
                        _drawRow(StringResolver.Lookup(-1175622921)) = _firstNumber
                        _drawRow(StringResolver.Lookup(-1175623152)) = _secondNumber
                        _drawRow(StringResolver.Lookup(-1175622946)) = _thirdNumber
                        _drawRow(StringResolver.Lookup(-1175623028)) = _fourthNumber
                        _drawRow(StringResolver.Lookup(-1175622299)) = _fifthNumber
                        _drawRow(StringResolver.Lookup(-1175622324)) = _sixthNumber

                        SourceTable.Rows.Add(_drawRow)
                    End If

                Catch ex As Exception
                    ' One message box is shown for each failing line, and parsing then continues
                    ' with the next line. A file with many bad lines therefore shows many boxes.
                    MessageBox.Show(StringResolver.Lookup(-1175632788), Me.Text + StringResolver.Lookup(-1175632036), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End While
        End Using

        ' Marks every added row as Unchanged, so the table reports no pending additions after the
        ' search.
        SourceTable.AcceptChanges()

        ' The two branches set the same controls and differ only in the text appended to the
        ' count, singular for exactly one match. Zero matches takes the Else branch. Afterwards
        ' Button1 stays disabled and the total box is locked while ActionButton04 and
        ' ActionButton05 become available.
        If _sumMatchCount = 1 Then
            Label3.Text = _sumMatchCount.ToString() & StringResolver.Lookup(-1175632505)
            ActionButton04.Enabled = True
            PageLabel12.ForeColor = Color.Red
            ActionButton05.Enabled = True
            PageLabel11.ForeColor = Color.Red
            RichTextBox1.Enabled = False
        Else
            Label3.Text = _sumMatchCount.ToString() & StringResolver.Lookup(-1175632474)
            ActionButton04.Enabled = True
            PageLabel12.ForeColor = Color.Red
            ActionButton05.Enabled = True
            PageLabel11.ForeColor = Color.Red
            RichTextBox1.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Copies rows from ResultTable into HistoryTable. A typed 0 copies every row, and any other
    ''' value from 1 to 19 copies only rows whose first column equals it. _resultCount gives the
    ''' number of rows copied.
    ''' </summary>
    Private Sub FilterHistory(ByVal sender As Object, ByVal e As EventArgs) Handles ActionButton01.Click
        Dim allRowsReader As DataTableReader
        Dim matchingRowsReader As DataTableReader

        Try
            ' As in LoadDrawFile, the text is converted for the comparison. Non-numeric or empty
            ' text throws and is handled by the Catch, which resets the box to 0.
            If RichTextBox2.Text < 0 Or RichTextBox2.Text > 19 Then
                MessageBox.Show(StringResolver.Lookup(-1175632442), Me.Text + StringResolver.Lookup(-1175632584), MessageBoxButtons.OK, MessageBoxIcon.Error)
                RichTextBox2.Text = 0
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(StringResolver.Lookup(-1175632442), Me.Text + StringResolver.Lookup(-1175632584), MessageBoxButtons.OK, MessageBoxIcon.Error)
            RichTextBox2.Text = 0
            Exit Sub
        End Try

        ' Stored after validation, so the value is always between 0 and 19 from here on.
        _wantedFirstNumber = RichTextBox2.Text
        ActionButton01.Enabled = False


        ' HistoryTable is emptied before the picked-ball check, so a refused number still leaves
        ' the table empty.
        HistoryTable.Clear()

        ' 0 means no filter. It is also why the picked-ball check sits only in the Else branch,
        ' because unpicked Number fields hold 0 and would otherwise always match.
        If _wantedFirstNumber = 0 Then

            ' The reader walks ResultTable's current rows in order. Columns 0 to 5 are converted
            ' with CInt, so a non-integer cell throws here because this loop has no Try.
            allRowsReader = ResultTable.CreateDataReader
            _resultCount = 0

            While allRowsReader.Read
                _firstValue = CInt(allRowsReader.GetValue(0))
                _secondValue = CInt(allRowsReader.GetValue(1))
                _thirdValue = CInt(allRowsReader.GetValue(2))
                _fourthValue = CInt(allRowsReader.GetValue(3))
                _fifthValue = CInt(allRowsReader.GetValue(4))
                _sixthValue = CInt(allRowsReader.GetValue(5))
                _resultCount = _resultCount + 1

                _resultRow = HistoryTable.NewRow

                _resultRow(StringResolver.Lookup(-1175622921)) = _firstValue
                _resultRow(StringResolver.Lookup(-1175623152)) = _secondValue
                _resultRow(StringResolver.Lookup(-1175622946)) = _thirdValue
                _resultRow(StringResolver.Lookup(-1175623028)) = _fourthValue
                _resultRow(StringResolver.Lookup(-1175622299)) = _fifthValue
                _resultRow(StringResolver.Lookup(-1175622324)) = _sixthValue

                HistoryTable.Rows.Add(_resultRow)

            End While

        Else

            ' A Number field holds either 0 or its own ball number. So for a nonzero typed value
            ' k, this test is true only when ball k's box is checked. For example, typing 7 with
            ' ball 7 picked gives Number7 = 7 and is refused. The accepted range stops at 19, so
            ' Number20 and above never need comparing.
            If _wantedFirstNumber = Number1 Or _wantedFirstNumber = Number2 Or _wantedFirstNumber = Number3 Or _wantedFirstNumber = Number4 Or _wantedFirstNumber = Number5 Or _wantedFirstNumber = Number6 Or _wantedFirstNumber = Number7 Or _wantedFirstNumber = Number8 Or _wantedFirstNumber = Number9 Or _wantedFirstNumber = Number10 Or _wantedFirstNumber = Number11 Or _wantedFirstNumber = Number12 Or _wantedFirstNumber = Number13 Or _wantedFirstNumber = Number14 Or _wantedFirstNumber = Number15 Or _wantedFirstNumber = Number16 Or _wantedFirstNumber = Number17 Or _wantedFirstNumber = Number18 Or _wantedFirstNumber = Number19 Then
                MessageBox.Show(StringResolver.Lookup(-1175632559), Me.Text + StringResolver.Lookup(-1175632584), MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The box is emptied rather than reset. On the next click the empty text fails the
                ' numeric conversion and the Catch sets it to 0. ActionButton01 is re-enabled
                ' because this path leaves before any results exist.
                RichTextBox2.Text = String.Empty
                ActionButton01.Enabled = True
                Exit Sub
            End If

            ' A fresh reader starts at ResultTable's first row, independent of any earlier reader.
            matchingRowsReader = ResultTable.CreateDataReader

            _resultCount = 0

            While matchingRowsReader.Read
                _firstValue = CInt(matchingRowsReader.GetValue(0))
                _secondValue = CInt(matchingRowsReader.GetValue(1))
                _thirdValue = CInt(matchingRowsReader.GetValue(2))
                _fourthValue = CInt(matchingRowsReader.GetValue(3))
                _fifthValue = CInt(matchingRowsReader.GetValue(4))
                _sixthValue = CInt(matchingRowsReader.GetValue(5))

                ' Only the first column is tested. For example, with a wanted number of 5, the row
                ' 5,12,20,31,38,44 is copied and the row 3,5,... is not.
                If _firstValue = _wantedFirstNumber Then
                    _resultCount = _resultCount + 1

                    _resultRow = HistoryTable.NewRow

                    _resultRow(StringResolver.Lookup(-1175622921)) = _firstValue
                    _resultRow(StringResolver.Lookup(-1175623152)) = _secondValue
                    _resultRow(StringResolver.Lookup(-1175622946)) = _thirdValue
                    _resultRow(StringResolver.Lookup(-1175623028)) = _fourthValue
                    _resultRow(StringResolver.Lookup(-1175622299)) = _fifthValue
                    _resultRow(StringResolver.Lookup(-1175622324)) = _sixthValue

                    HistoryTable.Rows.Add(_resultRow)
                End If

            End While
        End If

        ' Accepts the added rows so HistoryTable holds no pending additions, the same as
        ' SourceTable after a file search.
        HistoryTable.AcceptChanges()

        ' As in LoadDrawFile, the branches differ only in the singular or plural text after the
        ' count. Zero results takes the Else branch, and the input box is locked either way.
        If _resultCount = 1 Then
            CaptionLabel01.Text = _resultCount.ToString() & StringResolver.Lookup(-1175633219)
            ActionButton08.Enabled = True
            PageLabel07.ForeColor = Color.Red
            ActionButton12.Enabled = True
            PageLabel08.ForeColor = Color.Red
            RichTextBox2.Enabled = False
        Else
            CaptionLabel01.Text = _resultCount.ToString() & StringResolver.Lookup(-1175633189)
            ActionButton08.Enabled = True
            PageLabel07.ForeColor = Color.Red
            ActionButton12.Enabled = True
            PageLabel08.ForeColor = Color.Red
            RichTextBox2.Enabled = False
        End If

    End Sub

#Region "Ball Selection Numbers"

    ''' <summary>
    ''' Stores the ball number itself rather than a flag, so FilterHistory can compare typed values
    ''' directly; 0 means not picked. An Indeterminate box leaves the value unchanged. Box names do
    ''' not follow ball order: ball 1 reads CheckBox19, ball 2 reads CheckBox18, and so on
    ''' down to CheckBox1 for ball 19.
    ''' </summary>
    Private Sub SetPickedNumber1(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.CheckState = CheckState.Checked Then
            Number1 = 1
        ElseIf CheckBox19.CheckState = CheckState.Unchecked Then
            Number1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Each handler in this region keeps the same rule: its field ends up either 0 or exactly its
    ''' ball number. Checked gives the number and Unchecked gives 0. FilterHistory relies on this
    ''' when it compares a typed number against the fields.
    ''' </summary>
    Private Sub SetPickedNumber2(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.CheckState = CheckState.Checked Then
            Number2 = 2
        ElseIf CheckBox18.CheckState = CheckState.Unchecked Then
            Number2 = 0
        End If
    End Sub
    Private Sub SetPickedNumber3(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.CheckState = CheckState.Checked Then
            Number3 = 3
        ElseIf CheckBox17.CheckState = CheckState.Unchecked Then
            Number3 = 0
        End If
    End Sub
    Private Sub SetPickedNumber4(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.CheckState = CheckState.Checked Then
            Number4 = 4
        ElseIf CheckBox16.CheckState = CheckState.Unchecked Then
            Number4 = 0
        End If
    End Sub
    Private Sub SetPickedNumber5(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.CheckState = CheckState.Checked Then
            Number5 = 5
        ElseIf CheckBox15.CheckState = CheckState.Unchecked Then
            Number5 = 0
        End If
    End Sub
    Private Sub SetPickedNumber6(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.CheckState = CheckState.Checked Then
            Number6 = 6
        ElseIf CheckBox14.CheckState = CheckState.Unchecked Then
            Number6 = 0
        End If
    End Sub
    Private Sub SetPickedNumber7(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.CheckState = CheckState.Checked Then
            Number7 = 7
        ElseIf CheckBox13.CheckState = CheckState.Unchecked Then
            Number7 = 0
        End If
    End Sub
    Private Sub SetPickedNumber8(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.CheckState = CheckState.Checked Then
            Number8 = 8
        ElseIf CheckBox12.CheckState = CheckState.Unchecked Then
            Number8 = 0
        End If
    End Sub
    Private Sub SetPickedNumber9(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.CheckState = CheckState.Checked Then
            Number9 = 9
        ElseIf CheckBox11.CheckState = CheckState.Unchecked Then
            Number9 = 0
        End If
    End Sub
    Private Sub SetPickedNumber10(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.CheckState = CheckState.Checked Then
            Number10 = 10
        ElseIf CheckBox10.CheckState = CheckState.Unchecked Then
            Number10 = 0
        End If
    End Sub
    Private Sub SetPickedNumber11(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.CheckState = CheckState.Checked Then
            Number11 = 11
        ElseIf CheckBox9.CheckState = CheckState.Unchecked Then
            Number11 = 0
        End If
    End Sub
    Private Sub SetPickedNumber12(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.CheckState = CheckState.Checked Then
            Number12 = 12
        ElseIf CheckBox8.CheckState = CheckState.Unchecked Then
            Number12 = 0
        End If
    End Sub
    Private Sub SetPickedNumber13(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.CheckState = CheckState.Checked Then
            Number13 = 13
        ElseIf CheckBox7.CheckState = CheckState.Unchecked Then
            Number13 = 0
        End If
    End Sub
    Private Sub SetPickedNumber14(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.CheckState = CheckState.Checked Then
            Number14 = 14
        ElseIf CheckBox6.CheckState = CheckState.Unchecked Then
            Number14 = 0
        End If
    End Sub
    Private Sub SetPickedNumber15(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.CheckState = CheckState.Checked Then
            Number15 = 15
        ElseIf CheckBox5.CheckState = CheckState.Unchecked Then
            Number15 = 0
        End If
    End Sub
    Private Sub SetPickedNumber16(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.CheckState = CheckState.Checked Then
            Number16 = 16
        ElseIf CheckBox4.CheckState = CheckState.Unchecked Then
            Number16 = 0
        End If
    End Sub
    Private Sub SetPickedNumber17(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.CheckState = CheckState.Checked Then
            Number17 = 17
        ElseIf CheckBox3.CheckState = CheckState.Unchecked Then
            Number17 = 0
        End If
    End Sub
    Private Sub SetPickedNumber18(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.CheckState = CheckState.Checked Then
            Number18 = 18
        ElseIf CheckBox2.CheckState = CheckState.Unchecked Then
            Number18 = 0
        End If
    End Sub
    Private Sub SetPickedNumber19(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = CheckState.Checked Then
            Number19 = 19
        ElseIf CheckBox1.CheckState = CheckState.Unchecked Then
            Number19 = 0
        End If
    End Sub
    ''' <summary>
    ''' From ball 20 the box numbering runs down again: CheckBox29 for ball 20 through
    ''' CheckBox20 for ball 29.
    ''' </summary>
    Private Sub SetPickedNumber20(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox29.CheckedChanged
        ' FilterHistory never compares against Number20 or higher, since its accepted input stops
        ' at 19. These fields are therefore only set here.
        If CheckBox29.CheckState = CheckState.Checked Then
            Number20 = 20
        ElseIf CheckBox29.CheckState = CheckState.Unchecked Then
            Number20 = 0
        End If
    End Sub
    Private Sub SetPickedNumber21(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.CheckState = CheckState.Checked Then
            Number21 = 21
        ElseIf CheckBox28.CheckState = CheckState.Unchecked Then
            Number21 = 0
        End If
    End Sub
    Private Sub SetPickedNumber22(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.CheckState = CheckState.Checked Then
            Number22 = 22
        ElseIf CheckBox27.CheckState = CheckState.Unchecked Then
            Number22 = 0
        End If
    End Sub
    Private Sub SetPickedNumber23(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox26.CheckedChanged
        If CheckBox26.CheckState = CheckState.Checked Then
            Number23 = 23
        ElseIf CheckBox26.CheckState = CheckState.Unchecked Then
            Number23 = 0
        End If
    End Sub
    Private Sub SetPickedNumber24(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.CheckState = CheckState.Checked Then
            Number24 = 24
        ElseIf CheckBox25.CheckState = CheckState.Unchecked Then
            Number24 = 0
        End If
    End Sub
    Private Sub SetPickedNumber25(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.CheckState = CheckState.Checked Then
            Number25 = 25
        ElseIf CheckBox24.CheckState = CheckState.Unchecked Then
            Number25 = 0
        End If
    End Sub
    Private Sub SetPickedNumber26(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.CheckState = CheckState.Checked Then
            Number26 = 26
        ElseIf CheckBox23.CheckState = CheckState.Unchecked Then
            Number26 = 0
        End If
    End Sub
    Private Sub SetPickedNumber27(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.CheckState = CheckState.Checked Then
            Number27 = 27
        ElseIf CheckBox22.CheckState = CheckState.Unchecked Then
            Number27 = 0
        End If
    End Sub
    Private Sub SetPickedNumber28(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.CheckState = CheckState.Checked Then
            Number28 = 28
        ElseIf CheckBox21.CheckState = CheckState.Unchecked Then
            Number28 = 0
        End If
    End Sub
    ''' <summary>
    ''' Closes the descending CheckBox run for balls 20 to 29. The next run switches to OptionCheck
    ''' controls.
    ''' </summary>
    Private Sub SetPickedNumber29(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.CheckState = CheckState.Checked Then
            Number29 = 29
        ElseIf CheckBox20.CheckState = CheckState.Unchecked Then
            Number29 = 0
        End If
    End Sub
    ''' <summary>
    ''' Balls 30 to 34 read OptionCheck11 down to OptionCheck03 (odd numbers only). Balls 35 to 39
    ''' read CheckBox39 down to CheckBox31 (odd numbers only). Balls 40 to 44 read
    ''' OptionCheck10 down to OptionCheck02 (even numbers only).
    ''' </summary>
    Private Sub SetPickedNumber30(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck11.CheckedChanged
        If OptionCheck11.CheckState = CheckState.Checked Then
            Number30 = 30
        ElseIf OptionCheck11.CheckState = CheckState.Unchecked Then
            Number30 = 0
        End If
    End Sub
    Private Sub SetPickedNumber31(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck09.CheckedChanged
        If OptionCheck09.CheckState = CheckState.Checked Then
            Number31 = 31
        ElseIf OptionCheck09.CheckState = CheckState.Unchecked Then
            Number31 = 0
        End If
    End Sub
    Private Sub SetPickedNumber32(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck07.CheckedChanged
        If OptionCheck07.CheckState = CheckState.Checked Then
            Number32 = 32
        ElseIf OptionCheck07.CheckState = CheckState.Unchecked Then
            Number32 = 0
        End If
    End Sub
    Private Sub SetPickedNumber33(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck05.CheckedChanged
        If OptionCheck05.CheckState = CheckState.Checked Then
            Number33 = 33
        ElseIf OptionCheck05.CheckState = CheckState.Unchecked Then
            Number33 = 0
        End If
    End Sub
    Private Sub SetPickedNumber34(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck03.CheckedChanged
        If OptionCheck03.CheckState = CheckState.Checked Then
            Number34 = 34
        ElseIf OptionCheck03.CheckState = CheckState.Unchecked Then
            Number34 = 0
        End If
    End Sub
    ''' <summary>
    ''' Ball 35 goes back to CheckBox controls, taking only the odd-numbered boxes from CheckBox39
    ''' down.
    ''' </summary>
    Private Sub SetPickedNumber35(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.CheckState = CheckState.Checked Then
            Number35 = 35
        ElseIf CheckBox39.CheckState = CheckState.Unchecked Then
            Number35 = 0
        End If
    End Sub
    Private Sub SetPickedNumber36(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.CheckState = CheckState.Checked Then
            Number36 = 36
        ElseIf CheckBox37.CheckState = CheckState.Unchecked Then
            Number36 = 0
        End If
    End Sub
    Private Sub SetPickedNumber37(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.CheckState = CheckState.Checked Then
            Number37 = 37
        ElseIf CheckBox35.CheckState = CheckState.Unchecked Then
            Number37 = 0
        End If
    End Sub
    Private Sub SetPickedNumber38(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.CheckState = CheckState.Checked Then
            Number38 = 38
        ElseIf CheckBox33.CheckState = CheckState.Unchecked Then
            Number38 = 0
        End If
    End Sub
    Private Sub SetPickedNumber39(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.CheckState = CheckState.Checked Then
            Number39 = 39
        ElseIf CheckBox31.CheckState = CheckState.Unchecked Then
            Number39 = 0
        End If
    End Sub
    ''' <summary>
    ''' Ball 40 resumes the OptionCheck series on the even-numbered controls, which sit between the
    ''' odd ones used for balls 30 to 34.
    ''' </summary>
    Private Sub SetPickedNumber40(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck10.CheckedChanged
        If OptionCheck10.CheckState = CheckState.Checked Then
            Number40 = 40
        ElseIf OptionCheck10.CheckState = CheckState.Unchecked Then
            Number40 = 0
        End If
    End Sub
    Private Sub SetPickedNumber41(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck08.CheckedChanged
        If OptionCheck08.CheckState = CheckState.Checked Then
            Number41 = 41
        ElseIf OptionCheck08.CheckState = CheckState.Unchecked Then
            Number41 = 0
        End If
    End Sub
    Private Sub SetPickedNumber42(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck06.CheckedChanged
        If OptionCheck06.CheckState = CheckState.Checked Then
            Number42 = 42
        ElseIf OptionCheck06.CheckState = CheckState.Unchecked Then
            Number42 = 0
        End If
    End Sub
    Private Sub SetPickedNumber43(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck04.CheckedChanged
        If OptionCheck04.CheckState = CheckState.Checked Then
            Number43 = 43
        ElseIf OptionCheck04.CheckState = CheckState.Unchecked Then
            Number43 = 0
        End If
    End Sub
    ''' <summary>
    ''' Ball 44 is the highest number any handler here assigns, so every Number field stays within 0
    ''' to 44.
    ''' </summary>
    Private Sub SetPickedNumber44(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck02.CheckedChanged
        If OptionCheck02.CheckState = CheckState.Checked Then
            Number44 = 44
        ElseIf OptionCheck02.CheckState = CheckState.Unchecked Then
            Number44 = 0
        End If
    End Sub

#End Region

#End Region

End Class
