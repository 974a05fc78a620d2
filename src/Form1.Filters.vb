' Turns a bank of 49 check boxes into excluded numbers, then filters six-number rows with them.
' Each SetPickedNumber handler stores its number, or 0, in a Number field. OnGenerateClick counts
' the checked boxes and refuses more than 20. Otherwise it reads SourceTable row by row into the
' Ball fields, asks CheckRowAgainstPicks whether any ball equals any Number field, and copies only
' rows with no match into ResultTable. DisableAllChecks then locks the boxes. The two OptionCheck
' toggles separately rebuild FilteredTable or SecondFilteredTable from HistoryTable, and each
' disables the other while it is checked.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control name does not follow the number: CheckBox38 sets 45, 36 sets 46, 34 sets 47,
    ''' 32 sets 48 and 30 sets 49. An Indeterminate state matches neither branch and leaves the
    ''' field as it was.
    ''' </summary>
    Private Sub SetPickedNumber45(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox38.CheckedChanged
        ' While checked, the field holds the number itself, and otherwise 0. CheckRowAgainstPicks
        ' compares each ball against the field value directly, so no separate flag is needed.
        If CheckBox38.CheckState = CheckState.Checked Then
            Number45 = 45
        ElseIf CheckBox38.CheckState = CheckState.Unchecked Then
            Number45 = 0
        End If
    End Sub

    ''' <summary>
    ''' Same Checked/Unchecked mapping as SetPickedNumber45, here for 46. It also runs when
    ''' OnGenerateClick forces CheckBox36 to Unchecked, which puts Number46 back to 0.
    ''' </summary>
    Private Sub SetPickedNumber46(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.CheckState = CheckState.Checked Then
            Number46 = 46
        ElseIf CheckBox36.CheckState = CheckState.Unchecked Then
            Number46 = 0
        End If
    End Sub

    ''' <summary>
    ''' For 47 via CheckBox34. The literal must stay equal to the number the field stands for,
    ''' because that value itself is what gets compared against each ball.
    ''' </summary>
    Private Sub SetPickedNumber47(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.CheckState = CheckState.Checked Then
            Number47 = 47
        ElseIf CheckBox34.CheckState = CheckState.Unchecked Then
            Number47 = 0
        End If
    End Sub

    ''' <summary>
    ''' For 48 via CheckBox32. Toggling a box only changes this field; nothing is filtered until the
    ''' generate button is clicked.
    ''' </summary>
    Private Sub SetPickedNumber48(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.CheckState = CheckState.Checked Then
            Number48 = 48
        ElseIf CheckBox32.CheckState = CheckState.Unchecked Then
            Number48 = 0
        End If
    End Sub

    ''' <summary>
    ''' For 49 via CheckBox30, the last of the 49 fields compared in CheckRowAgainstPicks.
    ''' </summary>
    Private Sub SetPickedNumber49(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.CheckState = CheckState.Checked Then
            Number49 = 49
        ElseIf CheckBox30.CheckState = CheckState.Unchecked Then
            Number49 = 0
        End If
    End Sub

    ''' <summary>
    ''' Handler for ActionButton02. It first counts how many of the 49 number boxes are Checked;
    ''' Indeterminate boxes do not count. Over 20, it warns and unchecks every box without scanning.
    ''' Otherwise it disables the button, rebuilds ResultTable from SourceTable with the rows that
    ''' contain none of the picked numbers, shows the count and locks the boxes.
    ''' </summary>
    Private Sub OnGenerateClick(ByVal sender As Object, ByVal e As EventArgs) Handles ActionButton02.Click
        ' The count is reset on each click so it reflects only the current check states. The boxes
        ' are visited in the same order as in DisableAllChecks and EnableAllChecks.
        CheckedCount = 0
        If CheckBox19.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox18.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox17.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox16.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox15.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox14.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox13.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox12.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox11.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox10.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox9.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox8.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox7.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox6.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox5.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox4.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox3.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox2.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox1.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox29.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox28.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox27.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox26.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox25.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox24.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox23.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox22.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox21.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox20.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        ' The OptionCheck controls are counted as part of the same 49-box set as the CheckBox
        ' controls.
        If OptionCheck11().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck09().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck07().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck05().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck03().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox39.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox37.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox35.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox33.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox31.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck10().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck08().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck06().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck04().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If OptionCheck02().CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox38.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox36.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox34.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox32.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        If CheckBox30.CheckState = CheckState.Checked Then
            CheckedCount += 1
        End If
        ' The limit is inclusive: 20 checked boxes pass and 21 trigger the reset. Example: 18
        ' boxes plus OptionCheck02 and CheckBox30 make 20, so the scan runs.
        If CheckedCount > 20 Then
            MessageBox.Show("Please Select #20 or Less No W# !", Text + " Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Forcing every box to Unchecked raises CheckedChanged on each one that was checked.
            ' Handlers such as SetPickedNumber45 through SetPickedNumber49 therefore set their
            ' fields back to 0 before the user picks again.
            CheckBox19.CheckState = CheckState.Unchecked
            CheckBox18.CheckState = CheckState.Unchecked
            CheckBox17.CheckState = CheckState.Unchecked
            CheckBox16.CheckState = CheckState.Unchecked
            CheckBox15.CheckState = CheckState.Unchecked
            CheckBox14.CheckState = CheckState.Unchecked
            CheckBox13.CheckState = CheckState.Unchecked
            CheckBox12.CheckState = CheckState.Unchecked
            CheckBox11.CheckState = CheckState.Unchecked
            CheckBox10.CheckState = CheckState.Unchecked
            CheckBox9.CheckState = CheckState.Unchecked
            CheckBox8.CheckState = CheckState.Unchecked
            CheckBox7.CheckState = CheckState.Unchecked
            CheckBox6.CheckState = CheckState.Unchecked
            CheckBox5.CheckState = CheckState.Unchecked
            CheckBox4.CheckState = CheckState.Unchecked
            CheckBox3.CheckState = CheckState.Unchecked
            CheckBox2.CheckState = CheckState.Unchecked
            CheckBox1.CheckState = CheckState.Unchecked
            CheckBox29.CheckState = CheckState.Unchecked
            CheckBox28.CheckState = CheckState.Unchecked
            CheckBox27.CheckState = CheckState.Unchecked
            CheckBox26.CheckState = CheckState.Unchecked
            CheckBox25.CheckState = CheckState.Unchecked
            CheckBox24.CheckState = CheckState.Unchecked
            CheckBox23.CheckState = CheckState.Unchecked
            CheckBox22.CheckState = CheckState.Unchecked
            CheckBox21.CheckState = CheckState.Unchecked
            CheckBox20.CheckState = CheckState.Unchecked
            OptionCheck11().CheckState = CheckState.Unchecked
            OptionCheck09().CheckState = CheckState.Unchecked
            OptionCheck07().CheckState = CheckState.Unchecked
            OptionCheck05().CheckState = CheckState.Unchecked
            OptionCheck03().CheckState = CheckState.Unchecked
            CheckBox39.CheckState = CheckState.Unchecked
            CheckBox37.CheckState = CheckState.Unchecked
            CheckBox35.CheckState = CheckState.Unchecked
            CheckBox33.CheckState = CheckState.Unchecked
            CheckBox31.CheckState = CheckState.Unchecked
            OptionCheck10().CheckState = CheckState.Unchecked
            OptionCheck08().CheckState = CheckState.Unchecked
            OptionCheck06().CheckState = CheckState.Unchecked
            OptionCheck04().CheckState = CheckState.Unchecked
            OptionCheck02().CheckState = CheckState.Unchecked
            CheckBox38.CheckState = CheckState.Unchecked
            CheckBox36.CheckState = CheckState.Unchecked
            CheckBox34.CheckState = CheckState.Unchecked
            CheckBox32.CheckState = CheckState.Unchecked
            CheckBox30.CheckState = CheckState.Unchecked
        Else
            ' The button is turned off as soon as a scan starts, and this handler does not turn it
            ' back on.
            ActionButton02().Enabled = False
            ' Clearing first means the table holds only this run's rows. AcceptedRowCount restarts
            ' with it so the caption matches the table.
            ResultTable.Clear()
            AcceptedRowCount = 0
            ' Columns are read by position 0 to 5, so SourceTable needs at least six columns in
            ' ball order. CInt throws on DBNull or non-numeric values, and the Catch below reports
            ' that.
            Dim reader As DataTableReader = SourceTable.CreateDataReader()
            Try
                While reader.Read()
                    Ball1 = CInt(reader.GetValue(0))
                    Ball2 = CInt(reader.GetValue(1))
                    Ball3 = CInt(reader.GetValue(2))
                    Ball4 = CInt(reader.GetValue(3))
                    Ball5 = CInt(reader.GetValue(4))
                    Ball6 = CInt(reader.GetValue(5))
                    ' A False result means at least one ball equals a picked number, so the row is
                    ' skipped without being counted.
                    If CheckRowAgainstPicks() = False Then
                        Continue While
                    End If
                    AcceptedRowCount += 1
                    ' ResultTable must define columns A to F; the six balls are copied into them
                    ' in reading order.
                    ResultRow = ResultTable.NewRow()
                    ResultRow("A") = Ball1
                    ResultRow("B") = Ball2
                    ResultRow("C") = Ball3
                    ResultRow("D") = Ball4
                    ResultRow("E") = Ball5
                    ResultRow("F") = Ball6
                    ResultTable.Rows.Add(ResultRow)
                End While
            Catch ex As Exception
                ' An exception ends the loop at the failing row, but rows already added stay in
                ' ResultTable. The code below still closes the reader and reports the count
                ' reached so far.
                MessageBox.Show("Error occured during creation !", Text + " Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            reader.Close()
            ' Marks the added rows as unchanged so the table carries no pending additions.
            ResultTable.AcceptChanges()
            ' The two branches differ only in singular or plural caption text. Zero rows still
            ' reads as RECORDS, still enables the result buttons and still locks the boxes.
            ' Example: one accepted row gives a caption starting with 1 RECORD.
            If AcceptedRowCount = 1 Then
                CaptionLabel03().Text = AcceptedRowCount.ToString + " RECORD COMBO FOUND "
                ActionButton06().Enabled = True
                PageLabel10().ForeColor = Color.Red
                ActionButton13().Enabled = True
                PageLabel09().ForeColor = Color.Red
                ' After a run the number boxes can no longer be changed, so the picks that
                ' produced ResultTable stay on screen.
                DisableAllChecks()
            Else
                CaptionLabel03().Text = AcceptedRowCount.ToString + " RECORDS COMBO FOUND "
                ActionButton06().Enabled = True
                PageLabel10().ForeColor = Color.Red
                ActionButton13().Enabled = True
                PageLabel09().ForeColor = Color.Red
                DisableAllChecks()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when none of the six balls equals any of Number1 to Number49, and returns
    ''' False at the first ball that does. Each test uses Or, which evaluates all 49 comparisons,
    ''' but the answer is the same as stopping at the first match. It is declared As Object, so the
    ''' Boolean comes back boxed and the caller compares it with False. Example: with only 45 and 47
    ''' picked, row 3, 12, 20, 28, 45, 49 fails at Ball5.
    ''' </summary>
    Private Function CheckRowAgainstPicks() As Object
        ' A field set to 0 by its handler never equals a positive ball value, so unpicked numbers
        ' never reject a row.
        If Ball1 = Number1 Or Ball1 = Number2 Or Ball1 = Number3 Or Ball1 = Number4 Or Ball1 = Number5 Or Ball1 = Number6 Or Ball1 = Number7 Or Ball1 = Number8 Or Ball1 = Number9 Or Ball1 = Number10 Or Ball1 = Number11 Or Ball1 = Number12 Or Ball1 = Number13 Or Ball1 = Number14 Or Ball1 = Number15 Or Ball1 = Number16 Or Ball1 = Number17 Or Ball1 = Number18 Or Ball1 = Number19 Or Ball1 = Number20 Or Ball1 = Number21 Or Ball1 = Number22 Or Ball1 = Number23 Or Ball1 = Number24 Or Ball1 = Number25 Or Ball1 = Number26 Or Ball1 = Number27 Or Ball1 = Number28 Or Ball1 = Number29 Or Ball1 = Number30 Or Ball1 = Number31 Or Ball1 = Number32 Or Ball1 = Number33 Or Ball1 = Number34 Or Ball1 = Number35 Or Ball1 = Number36 Or Ball1 = Number37 Or Ball1 = Number38 Or Ball1 = Number39 Or Ball1 = Number40 Or Ball1 = Number41 Or Ball1 = Number42 Or Ball1 = Number43 Or Ball1 = Number44 Or Ball1 = Number45 Or Ball1 = Number46 Or Ball1 = Number47 Or Ball1 = Number48 Or Ball1 = Number49 Then
            Return False
        End If
        If Ball2 = Number1 Or Ball2 = Number2 Or Ball2 = Number3 Or Ball2 = Number4 Or Ball2 = Number5 Or Ball2 = Number6 Or Ball2 = Number7 Or Ball2 = Number8 Or Ball2 = Number9 Or Ball2 = Number10 Or Ball2 = Number11 Or Ball2 = Number12 Or Ball2 = Number13 Or Ball2 = Number14 Or Ball2 = Number15 Or Ball2 = Number16 Or Ball2 = Number17 Or Ball2 = Number18 Or Ball2 = Number19 Or Ball2 = Number20 Or Ball2 = Number21 Or Ball2 = Number22 Or Ball2 = Number23 Or Ball2 = Number24 Or Ball2 = Number25 Or Ball2 = Number26 Or Ball2 = Number27 Or Ball2 = Number28 Or Ball2 = Number29 Or Ball2 = Number30 Or Ball2 = Number31 Or Ball2 = Number32 Or Ball2 = Number33 Or Ball2 = Number34 Or Ball2 = Number35 Or Ball2 = Number36 Or Ball2 = Number37 Or Ball2 = Number38 Or Ball2 = Number39 Or Ball2 = Number40 Or Ball2 = Number41 Or Ball2 = Number42 Or Ball2 = Number43 Or Ball2 = Number44 Or Ball2 = Number45 Or Ball2 = Number46 Or Ball2 = Number47 Or Ball2 = Number48 Or Ball2 = Number49 Then
            Return False
        End If
        If Ball3 = Number1 Or Ball3 = Number2 Or Ball3 = Number3 Or Ball3 = Number4 Or Ball3 = Number5 Or Ball3 = Number6 Or Ball3 = Number7 Or Ball3 = Number8 Or Ball3 = Number9 Or Ball3 = Number10 Or Ball3 = Number11 Or Ball3 = Number12 Or Ball3 = Number13 Or Ball3 = Number14 Or Ball3 = Number15 Or Ball3 = Number16 Or Ball3 = Number17 Or Ball3 = Number18 Or Ball3 = Number19 Or Ball3 = Number20 Or Ball3 = Number21 Or Ball3 = Number22 Or Ball3 = Number23 Or Ball3 = Number24 Or Ball3 = Number25 Or Ball3 = Number26 Or Ball3 = Number27 Or Ball3 = Number28 Or Ball3 = Number29 Or Ball3 = Number30 Or Ball3 = Number31 Or Ball3 = Number32 Or Ball3 = Number33 Or Ball3 = Number34 Or Ball3 = Number35 Or Ball3 = Number36 Or Ball3 = Number37 Or Ball3 = Number38 Or Ball3 = Number39 Or Ball3 = Number40 Or Ball3 = Number41 Or Ball3 = Number42 Or Ball3 = Number43 Or Ball3 = Number44 Or Ball3 = Number45 Or Ball3 = Number46 Or Ball3 = Number47 Or Ball3 = Number48 Or Ball3 = Number49 Then
            Return False
        End If
        If Ball4 = Number1 Or Ball4 = Number2 Or Ball4 = Number3 Or Ball4 = Number4 Or Ball4 = Number5 Or Ball4 = Number6 Or Ball4 = Number7 Or Ball4 = Number8 Or Ball4 = Number9 Or Ball4 = Number10 Or Ball4 = Number11 Or Ball4 = Number12 Or Ball4 = Number13 Or Ball4 = Number14 Or Ball4 = Number15 Or Ball4 = Number16 Or Ball4 = Number17 Or Ball4 = Number18 Or Ball4 = Number19 Or Ball4 = Number20 Or Ball4 = Number21 Or Ball4 = Number22 Or Ball4 = Number23 Or Ball4 = Number24 Or Ball4 = Number25 Or Ball4 = Number26 Or Ball4 = Number27 Or Ball4 = Number28 Or Ball4 = Number29 Or Ball4 = Number30 Or Ball4 = Number31 Or Ball4 = Number32 Or Ball4 = Number33 Or Ball4 = Number34 Or Ball4 = Number35 Or Ball4 = Number36 Or Ball4 = Number37 Or Ball4 = Number38 Or Ball4 = Number39 Or Ball4 = Number40 Or Ball4 = Number41 Or Ball4 = Number42 Or Ball4 = Number43 Or Ball4 = Number44 Or Ball4 = Number45 Or Ball4 = Number46 Or Ball4 = Number47 Or Ball4 = Number48 Or Ball4 = Number49 Then
            Return False
        End If
        If Ball5 = Number1 Or Ball5 = Number2 Or Ball5 = Number3 Or Ball5 = Number4 Or Ball5 = Number5 Or Ball5 = Number6 Or Ball5 = Number7 Or Ball5 = Number8 Or Ball5 = Number9 Or Ball5 = Number10 Or Ball5 = Number11 Or Ball5 = Number12 Or Ball5 = Number13 Or Ball5 = Number14 Or Ball5 = Number15 Or Ball5 = Number16 Or Ball5 = Number17 Or Ball5 = Number18 Or Ball5 = Number19 Or Ball5 = Number20 Or Ball5 = Number21 Or Ball5 = Number22 Or Ball5 = Number23 Or Ball5 = Number24 Or Ball5 = Number25 Or Ball5 = Number26 Or Ball5 = Number27 Or Ball5 = Number28 Or Ball5 = Number29 Or Ball5 = Number30 Or Ball5 = Number31 Or Ball5 = Number32 Or Ball5 = Number33 Or Ball5 = Number34 Or Ball5 = Number35 Or Ball5 = Number36 Or Ball5 = Number37 Or Ball5 = Number38 Or Ball5 = Number39 Or Ball5 = Number40 Or Ball5 = Number41 Or Ball5 = Number42 Or Ball5 = Number43 Or Ball5 = Number44 Or Ball5 = Number45 Or Ball5 = Number46 Or Ball5 = Number47 Or Ball5 = Number48 Or Ball5 = Number49 Then
            Return False
        End If
        If Ball6 = Number1 Or Ball6 = Number2 Or Ball6 = Number3 Or Ball6 = Number4 Or Ball6 = Number5 Or Ball6 = Number6 Or Ball6 = Number7 Or Ball6 = Number8 Or Ball6 = Number9 Or Ball6 = Number10 Or Ball6 = Number11 Or Ball6 = Number12 Or Ball6 = Number13 Or Ball6 = Number14 Or Ball6 = Number15 Or Ball6 = Number16 Or Ball6 = Number17 Or Ball6 = Number18 Or Ball6 = Number19 Or Ball6 = Number20 Or Ball6 = Number21 Or Ball6 = Number22 Or Ball6 = Number23 Or Ball6 = Number24 Or Ball6 = Number25 Or Ball6 = Number26 Or Ball6 = Number27 Or Ball6 = Number28 Or Ball6 = Number29 Or Ball6 = Number30 Or Ball6 = Number31 Or Ball6 = Number32 Or Ball6 = Number33 Or Ball6 = Number34 Or Ball6 = Number35 Or Ball6 = Number36 Or Ball6 = Number37 Or Ball6 = Number38 Or Ball6 = Number39 Or Ball6 = Number40 Or Ball6 = Number41 Or Ball6 = Number42 Or Ball6 = Number43 Or Ball6 = Number44 Or Ball6 = Number45 Or Ball6 = Number46 Or Ball6 = Number47 Or Ball6 = Number48 Or Ball6 = Number49 Then
            Return False
        End If
        ' Reached only when all six balls missed every field.
        Return True
    End Function

    ''' <summary>
    ''' Turns off the same 49 boxes counted in OnGenerateClick; their check states and the Number
    ''' fields are left as they are.
    ''' </summary>
    Private Sub DisableAllChecks()
        CheckBox19.Enabled = False
        CheckBox18.Enabled = False
        CheckBox17.Enabled = False
        CheckBox16.Enabled = False
        CheckBox15.Enabled = False
        CheckBox14.Enabled = False
        CheckBox13.Enabled = False
        CheckBox12.Enabled = False
        CheckBox11.Enabled = False
        CheckBox10.Enabled = False
        CheckBox9.Enabled = False
        CheckBox8.Enabled = False
        CheckBox7.Enabled = False
        CheckBox6.Enabled = False
        CheckBox5.Enabled = False
        CheckBox4.Enabled = False
        CheckBox3.Enabled = False
        CheckBox2.Enabled = False
        CheckBox1.Enabled = False
        CheckBox29.Enabled = False
        CheckBox28.Enabled = False
        CheckBox27.Enabled = False
        CheckBox26.Enabled = False
        CheckBox25.Enabled = False
        CheckBox24.Enabled = False
        CheckBox23.Enabled = False
        CheckBox22.Enabled = False
        CheckBox21.Enabled = False
        CheckBox20.Enabled = False
        OptionCheck11().Enabled = False
        OptionCheck09().Enabled = False
        OptionCheck07().Enabled = False
        OptionCheck05().Enabled = False
        OptionCheck03().Enabled = False
        CheckBox39.Enabled = False
        CheckBox37.Enabled = False
        CheckBox35.Enabled = False
        CheckBox33.Enabled = False
        CheckBox31.Enabled = False
        OptionCheck10().Enabled = False
        OptionCheck08().Enabled = False
        OptionCheck06().Enabled = False
        OptionCheck04().Enabled = False
        OptionCheck02().Enabled = False
        CheckBox38.Enabled = False
        CheckBox36.Enabled = False
        CheckBox34.Enabled = False
        CheckBox32.Enabled = False
        CheckBox30.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses DisableAllChecks for the same 49 controls without changing their check states or
    ''' the Number fields.
    ''' </summary>
    Private Sub EnableAllChecks()
        CheckBox19.Enabled = True
        CheckBox18.Enabled = True
        CheckBox17.Enabled = True
        CheckBox16.Enabled = True
        CheckBox15.Enabled = True
        CheckBox14.Enabled = True
        CheckBox13.Enabled = True
        CheckBox12.Enabled = True
        CheckBox11.Enabled = True
        CheckBox10.Enabled = True
        CheckBox9.Enabled = True
        CheckBox8.Enabled = True
        CheckBox7.Enabled = True
        CheckBox6.Enabled = True
        CheckBox5.Enabled = True
        CheckBox4.Enabled = True
        CheckBox3.Enabled = True
        CheckBox2.Enabled = True
        CheckBox1.Enabled = True
        CheckBox29.Enabled = True
        CheckBox28.Enabled = True
        CheckBox27.Enabled = True
        CheckBox26.Enabled = True
        CheckBox25.Enabled = True
        CheckBox24.Enabled = True
        CheckBox23.Enabled = True
        CheckBox22.Enabled = True
        CheckBox21.Enabled = True
        CheckBox20.Enabled = True
        OptionCheck11().Enabled = True
        OptionCheck09().Enabled = True
        OptionCheck07().Enabled = True
        OptionCheck05().Enabled = True
        OptionCheck03().Enabled = True
        CheckBox39.Enabled = True
        CheckBox37.Enabled = True
        CheckBox35.Enabled = True
        CheckBox33.Enabled = True
        CheckBox31.Enabled = True
        OptionCheck10().Enabled = True
        OptionCheck08().Enabled = True
        OptionCheck06().Enabled = True
        OptionCheck04().Enabled = True
        OptionCheck02().Enabled = True
        CheckBox38.Enabled = True
        CheckBox36.Enabled = True
        CheckBox34.Enabled = True
        CheckBox32.Enabled = True
        CheckBox30.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds FilteredTable from HistoryTable, keeping only rows whose six values each fall in a
    ''' fixed band. While this box is checked, OptionCheck19 is disabled so the two filters cannot
    ''' be on together. Both filters share CaptionLabel04, ActionButton07 and ActionButton10. An
    ''' Indeterminate state matches neither branch and changes nothing.
    ''' </summary>
    Private Sub OnFirstFilterToggled(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck20.CheckedChanged
        If OptionCheck20().CheckState = CheckState.Checked Then
            OptionCheck19().Enabled = False
            ' Cleared first so that checking the box again does not append to rows from an earlier
            ' pass.
            FilteredTable.Clear()
            Dim reader As DataTableReader = HistoryTable.CreateDataReader()
            FilteredCount = 0
            ' This loop has no Try block, so an exception from CInt leaves the handler at that
            ' row, before the caption and buttons are updated.
            While reader.Read()
                HistoryNumber1 = CInt(reader.GetValue(0))
                HistoryNumber2 = CInt(reader.GetValue(1))
                HistoryNumber3 = CInt(reader.GetValue(2))
                HistoryNumber4 = CInt(reader.GetValue(3))
                HistoryNumber5 = CInt(reader.GetValue(4))
                HistoryNumber6 = CInt(reader.GetValue(5))
                ' Each hit flag is reset for every row and can only reach 1, so a nonzero flag
                ' marks that column as outside its band.
                RangeHit1 = 0
                RangeHit2 = 0
                RangeHit3 = 0
                RangeHit4 = 0
                RangeHit5 = 0
                RangeHit6 = 0
                ' The kept bands, all inclusive, are: first ≤ 16, second 5 to 24, third 11 to 32,
                ' fourth 17 to 39, fifth 25 to 45, sixth ≥ 36. Example: 3, 12, 20, 28, 37, 44
                ' passes every test, while 18, 12, 20, 28, 37, 44 fails here because 18 > 16.
                If HistoryNumber1 > 16 Then
                    RangeHit1 += 1
                End If
                If HistoryNumber2 < 5 Or HistoryNumber2 > 24 Then
                    RangeHit2 += 1
                End If
                If HistoryNumber3 < 11 Or HistoryNumber3 > 32 Then
                    RangeHit3 += 1
                End If
                If HistoryNumber4 < 17 Or HistoryNumber4 > 39 Then
                    RangeHit4 += 1
                End If
                If HistoryNumber5 < 25 Or HistoryNumber5 > 45 Then
                    RangeHit5 += 1
                End If
                If HistoryNumber6 < 36 Then
                    RangeHit6 += 1
                End If
                ' A row is copied only when no column is outside its band, so FilteredCount always
                ' equals the number of rows added.
                If RangeHit1 = 0 And RangeHit2 = 0 And RangeHit3 = 0 And RangeHit4 = 0 And RangeHit5 = 0 And RangeHit6 = 0 Then
                    FilteredCount += 1
                    FilteredRow = FilteredTable.NewRow()
                    FilteredRow("A") = HistoryNumber1
                    FilteredRow("B") = HistoryNumber2
                    FilteredRow("C") = HistoryNumber3
                    FilteredRow("D") = HistoryNumber4
                    FilteredRow("E") = HistoryNumber5
                    FilteredRow("F") = HistoryNumber6
                    FilteredTable.Rows.Add(FilteredRow)
                End If
            End While
            reader.Close()
            FilteredTable.AcceptChanges()
            ' Same singular/plural caption split as in OnGenerateClick. Any count, including 0,
            ' turns on ActionButton07 and ActionButton10 and colours their labels red.
            If FilteredCount = 1 Then
                CaptionLabel04().Text = FilteredCount.ToString + " RECORD COMBO FOUND "
                ActionButton07().Enabled = True
                PageLabel06().ForeColor = Color.Red
                ActionButton10().Enabled = True
                PageLabel05().ForeColor = Color.Red
            Else
                CaptionLabel04().Text = FilteredCount.ToString + " RECORDS COMBO FOUND "
                ActionButton07().Enabled = True
                PageLabel06().ForeColor = Color.Red
                ActionButton10().Enabled = True
                PageLabel05().ForeColor = Color.Red
            End If
        ElseIf OptionCheck20().CheckState = CheckState.Unchecked Then
            ' Unchecking undoes the checked branch. The other filter becomes available again, the
            ' result buttons go off, the labels return to black and FilteredTable is emptied.
            OptionCheck19().Enabled = True
            ActionButton07().Enabled = False
            PageLabel06().ForeColor = Color.Black
            ActionButton10().Enabled = False
            PageLabel05().ForeColor = Color.Black
            CaptionLabel04().Text = String.Empty
            FilteredTable.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of OnFirstFilterToggled for SecondFilteredTable; OptionCheck20 is disabled while this
    ''' box is checked, and Indeterminate again does nothing.
    ''' </summary>
    Private Sub OnSecondFilterToggled(ByVal sender As Object, ByVal e As EventArgs) Handles OptionCheck19.CheckedChanged
        If OptionCheck19().CheckState = CheckState.Checked Then
            OptionCheck20().Enabled = False
            SecondFilteredTable.Clear()
            Dim reader As DataTableReader = HistoryTable.CreateDataReader()
            SecondFilteredCount = 0
            ' There is no band test here: every HistoryTable row is copied, so SecondFilteredCount
            ' ends equal to the number of history rows. Example: 250 history rows give a caption
            ' starting with 250 RECORDS.
            While reader.Read()
                HistoryNumber1 = CInt(reader.GetValue(0))
                HistoryNumber2 = CInt(reader.GetValue(1))
                HistoryNumber3 = CInt(reader.GetValue(2))
                HistoryNumber4 = CInt(reader.GetValue(3))
                HistoryNumber5 = CInt(reader.GetValue(4))
                HistoryNumber6 = CInt(reader.GetValue(5))
                SecondFilteredCount += 1
                SecondFilteredRow = SecondFilteredTable.NewRow()
                SecondFilteredRow("A") = HistoryNumber1
                SecondFilteredRow("B") = HistoryNumber2
                SecondFilteredRow("C") = HistoryNumber3
                SecondFilteredRow("D") = HistoryNumber4
                SecondFilteredRow("E") = HistoryNumber5
                SecondFilteredRow("F") = HistoryNumber6
                SecondFilteredTable.Rows.Add(SecondFilteredRow)
            End While
            ' Marks the copied rows as unchanged, as the first filter does with FilteredTable.
            SecondFilteredTable.AcceptChanges()
            If SecondFilteredCount = 1 Then
                CaptionLabel04().Text = SecondFilteredCount.ToString + " RECORD COMBO FOUND "
                ActionButton07().Enabled = True
                PageLabel06().ForeColor = Color.Red
                ActionButton10().Enabled = True
                PageLabel05().ForeColor = Color.Red
            Else
                CaptionLabel04().Text = SecondFilteredCount.ToString + " RECORDS COMBO FOUND "
                ActionButton07().Enabled = True
                PageLabel06().ForeColor = Color.Red
                ActionButton10().Enabled = True
                PageLabel05().ForeColor = Color.Red
            End If
        ElseIf OptionCheck19().CheckState = CheckState.Unchecked Then
            ' Restores OptionCheck20 and resets the shared caption, buttons and labels, so the
            ' first filter starts from the same state it would after its own uncheck.
            OptionCheck20().Enabled = True
            ActionButton07().Enabled = False
            PageLabel06().ForeColor = Color.Black
            ActionButton10().Enabled = False
            PageLabel05().ForeColor = Color.Black
            CaptionLabel04().Text = String.Empty
            SecondFilteredTable.Clear()
        End If
    End Sub
End Class
