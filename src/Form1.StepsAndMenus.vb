' Drives a step-by-step wizard on the main form by enabling one group at a time, and holds the
' table setup, grid copy and menu handlers the rest of the form relies on. Each of the seven step
' buttons (07 to 13) disables its own group, both of that group's step buttons and two page
' labels, then enables a neighbouring group. Going forward, the order is GroupBox4, GroupBox3,
' SectionGroup01, SectionGroup02, SectionGroup03. SetDataTable must have run before any of the
' in-memory tables are filled. The reset menu item empties ten of those tables and returns the
' form to GroupBox1. ActionButton15 leads to LoadRecords and ActionButton14 to
' ConfigureResultsGrid, after which the grid can be selected and copied.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Enable/Disable"
    ''' <summary>
    ''' Goes back from the range step to the first-number step. Each button in this region moves the
    ''' wizard one step on its click.
    ''' </summary>
    Private Sub BackToFirstNumberStep(sender As Object, e As EventArgs) Handles ActionButton07.Click
        ' Leaves SectionGroup01 the same way GoToConsecutiveStep does: the group, both of its step
        ' buttons (07 and 10) and page labels 06 and 05 are switched off or set back to black. It
        ' also clears CaptionLabel04, which BackToRangeStep clears as well.
        SectionGroup01.Enabled = False
        ActionButton07.Enabled = False
        PageLabel06.ForeColor = Color.Black
        ActionButton10.Enabled = False
        PageLabel05.ForeColor = Color.Black
        CaptionLabel04.Text = String.Empty
        ' Opens GroupBox3 and its toggle, marks PageLabel07 red, and closes
        ' SectionGroup01. The entry text and options 19 and 20 are cleared so no earlier input
        ' carries over.
        GroupBox3.Enabled = True
        ' ActionButton12 is the back button of GroupBox3. ActionButton08, its forward button, is
        ' not re-enabled here, so it keeps the Enabled state it had when GoToRangeStep left this
        ' group.
        ActionButton12.Enabled = True
        PageLabel07.ForeColor = Color.Red
        RichTextBox2.Text = String.Empty
        CaptionLabel01.Text = String.Empty
        OptionCheck20.CheckState = CheckState.Unchecked
        OptionCheck19.CheckState = CheckState.Unchecked
        ActionButton01.Enabled = True
        RichTextBox2.Enabled = True
    End Sub
    ''' <summary>
    ''' Opens SectionGroup01 and closes GroupBox3 with its button and toggle. Labels 03 and 04 go
    ''' back to black.
    ''' </summary>
    Private Sub GoToRangeStep(sender As Object, e As EventArgs) Handles ActionButton08.Click
        ' Only the group is enabled here. ActionButton07 and ActionButton10 inside it keep
        ' whatever Enabled state they last had, and no page label is turned red, unlike
        ' BackToRangeStep.
        SectionGroup01.Enabled = True
        GroupBox3.Enabled = False
        ' These four lines are the same teardown of GroupBox3 that BackToExclusionStep performs,
        ' minus the caption clear.
        ActionButton08.Enabled = False
        PageLabel07.ForeColor = Color.Black
        ActionButton12.Enabled = False
        PageLabel08.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Closes SectionGroup02 and opens SectionGroup01 with ActionButton07, marking PageLabel06
    ''' red. Options 19 to 22 and both captions are cleared.
    ''' </summary>
    Private Sub BackToRangeStep(sender As Object, e As EventArgs) Handles ActionButton09.Click
        ' Tears down SectionGroup02 exactly as GoToOverlapStep does: the group, buttons 09 and 11,
        ' and labels 04 and 03. It then clears CaptionLabel04 as BackToFirstNumberStep also does.
        SectionGroup02.Enabled = False
        ActionButton09.Enabled = False
        PageLabel04.ForeColor = Color.Black
        ActionButton11.Enabled = False
        PageLabel03.ForeColor = Color.Black
        CaptionLabel04.Text = String.Empty
        ' ActionButton10, the forward button of SectionGroup01, is not re-enabled here. Only the
        ' back button 07 becomes active again on the way in.
        SectionGroup01.Enabled = True
        ActionButton07.Enabled = True
        PageLabel06.ForeColor = Color.Red
        CaptionLabel05.Text = String.Empty
        OptionCheck22.CheckState = CheckState.Unchecked
        OptionCheck21.CheckState = CheckState.Unchecked
        OptionCheck20.CheckState = CheckState.Unchecked
        OptionCheck19.CheckState = CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' Moves forward from SectionGroup01 to SectionGroup02. Unlike the back buttons, no captions or
    ''' options are cleared, so choices made in SectionGroup01 stay in place for the next step.
    ''' </summary>
    Private Sub GoToConsecutiveStep(sender As Object, e As EventArgs) Handles ActionButton10.Click
        ' SectionGroup02 is opened before SectionGroup01 is closed. Its buttons 09 and 11 are not
        ' touched, so they keep their current state.
        SectionGroup02.Enabled = True
        SectionGroup01.Enabled = False
        ActionButton07.Enabled = False
        PageLabel06.ForeColor = Color.Black
        ActionButton10.Enabled = False
        PageLabel05.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Last step of the forward chain: leaves SectionGroup02 for SectionGroup03, where
    ''' ActionButton15 (DropPastWinners) later closes SectionGroup03 itself.
    ''' </summary>
    Private Sub GoToOverlapStep(sender As Object, e As EventArgs) Handles ActionButton11.Click
        ' Nothing in SectionGroup03 is reset on entry. Its own options and captions keep any
        ' earlier values until the reset menu item clears them.
        SectionGroup03.Enabled = True
        SectionGroup02.Enabled = False
        ActionButton09.Enabled = False
        PageLabel04.ForeColor = Color.Black
        ActionButton11.Enabled = False
        PageLabel03.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Closes GroupBox3 and opens GroupBox4 with ActionButton06, marking PageLabel10
    ''' red. The entry text is cleared before EnableAllChecks runs.
    ''' </summary>
    Private Sub BackToExclusionStep(sender As Object, e As EventArgs) Handles ActionButton12.Click
        ' Teardown of GroupBox3: the group, its buttons 08 and 12 and labels 07 and 08 go off or
        ' black, and CaptionLabel03 is cleared so no stale text shows when the user comes forward
        ' again.
        GroupBox3.Enabled = False
        ActionButton08.Enabled = False
        PageLabel07.ForeColor = Color.Black
        ActionButton12.Enabled = False
        PageLabel08.ForeColor = Color.Black
        CaptionLabel03.Text = String.Empty
        ' Only ActionButton06 is re-enabled with GroupBox4. ActionButton13, the forward button of
        ' that group, keeps its previous state.
        GroupBox4.Enabled = True
        ActionButton06.Enabled = True
        PageLabel10.ForeColor = Color.Red
        RichTextBox2.Text = String.Empty
        CaptionLabel01.Text = String.Empty
        ActionButton02.Enabled = True
        EnableAllChecks()
    End Sub
    ''' <summary>
    ''' Both buttons are disabled before ConfigureResultsGrid runs, so a second click cannot start
    ''' the grid setup again while it is on screen. The reset menu item is the shown path that
    ''' leaves them disabled afterwards.
    ''' </summary>
    Private Sub ShowResultGrid(sender As Object, e As EventArgs) Handles ActionButton14.Click
        ActionButton15.Enabled = False
        ActionButton14.Enabled = False
        ConfigureResultsGrid()
    End Sub
    Private Sub GoToFirstNumberStep(sender As Object, e As EventArgs) Handles ActionButton13.Click
        ' Reverses BackToExclusionStep: GroupBox3 opens again and GroupBox4 closes with both of its
        ' buttons.
        GroupBox3.Enabled = True
        GroupBox4.Enabled = False
        ActionButton06.Enabled = False
        PageLabel10.ForeColor = Color.Black
        ActionButton13.Enabled = False
        PageLabel09.ForeColor = Color.Black
        ' ActionButton01 and RichTextBox2 are re-enabled on this path just as in
        ' BackToFirstNumberStep, so either way of entering GroupBox3 leaves the entry box
        ' editable.
        ActionButton01.Enabled = True
        RichTextBox2.Enabled = True
    End Sub
    ''' <summary>
    ''' Final step after SectionGroup03. SectionGroup03 is closed, ActionButton15 turns itself off,
    ''' and ActionButton14 opens so the result grid can be shown next.
    ''' </summary>
    Private Sub DropPastWinners(sender As Object, e As EventArgs) Handles ActionButton15.Click
        SectionGroup03.Enabled = False
        ActionButton14.Enabled = True
        ' DropDown1Item2 and DropDown1Item3 become usable from this point. The reset menu item
        ' disables them again.
        DropDown1Item2.Enabled = True
        DropDown1Item3.Enabled = True
        ActionButton15.Enabled = False
        ' LoadRecords runs last, after the controls have been switched, so the enabled state above
        ' is already in place whatever LoadRecords does.
        LoadRecords()
    End Sub
#End Region

    ''' <summary>
    ''' Gives fourteen tables six columns each, named as the code that fills each table reads
    ''' them; tables read by position keep generic names. The columns are added to existing
    ''' tables, so a second call adds a name that is already present.
    ''' </summary>
    Private Sub SetDataTable()
        ' A single Try covers all fourteen tables, so an exception at any Add stops the method
        ' there. Tables after the failing one get no columns, and the error message below is the
        ' only sign of it.
        Try
            ' A DataColumn created with no arguments takes String as its data type, so every
            ' column built in this method holds text. Numbers stored in these tables have to be
            ' converted before they are compared or sorted as numbers.
            _table01Column1 = New DataColumn()
            _table01Column1.ColumnName = "No"
            _table01.Columns.Add(_table01Column1)
            _table01Column2 = New DataColumn()
            _table01Column2.ColumnName = "Ticket No."
            _table01.Columns.Add(_table01Column2)
            _table01Column3 = New DataColumn()
            _table01Column3.ColumnName = "Name"
            _table01.Columns.Add(_table01Column3)
            _table01Column4 = New DataColumn()
            _table01Column4.ColumnName = "Phone"
            _table01.Columns.Add(_table01Column4)
            _table01Column5 = New DataColumn()
            _table01Column5.ColumnName = "Pay1/tix"
            _table01.Columns.Add(_table01Column5)
            _table01Column6 = New DataColumn()
            _table01Column6.ColumnName = "Timestamp"
            _table01.Columns.Add(_table01Column6)

            ' SourceTable, HistoryTable, _checkedTable, _otherCheckedTable, _matchTable and
            ' _finalResultTable all pass the same six lookup keys in the same order. Those six
            ' tables therefore share one column layout, and rows can be moved between them by
            ' position or by name.
            _table02Column1 = New DataColumn()
            _table02Column1.ColumnName = StringResolver.Lookup(-1175622921)
            SourceTable.Columns.Add(_table02Column1)
            _table02Column2 = New DataColumn()
            _table02Column2.ColumnName = StringResolver.Lookup(-1175623152)
            SourceTable.Columns.Add(_table02Column2)
            _table02Column3 = New DataColumn()
            _table02Column3.ColumnName = StringResolver.Lookup(-1175622946)
            SourceTable.Columns.Add(_table02Column3)
            _table02Column4 = New DataColumn()
            _table02Column4.ColumnName = StringResolver.Lookup(-1175623028)
            SourceTable.Columns.Add(_table02Column4)
            _table02Column5 = New DataColumn()
            _table02Column5.ColumnName = StringResolver.Lookup(-1175622299)
            SourceTable.Columns.Add(_table02Column5)
            _table02Column6 = New DataColumn()
            _table02Column6.ColumnName = StringResolver.Lookup(-1175622324)
            SourceTable.Columns.Add(_table02Column6)

            ' ResultTable, FilteredTable and SecondFilteredTable use the plain names A to F, so
            ' code reading them works by position or by these single-letter names.
            _table03Column1 = New DataColumn()
            _table03Column1.ColumnName = "A"
            ResultTable.Columns.Add(_table03Column1)
            _table03Column2 = New DataColumn()
            _table03Column2.ColumnName = "B"
            ResultTable.Columns.Add(_table03Column2)
            _table03Column3 = New DataColumn()
            _table03Column3.ColumnName = "C"
            ResultTable.Columns.Add(_table03Column3)
            _table03Column4 = New DataColumn()
            _table03Column4.ColumnName = "D"
            ResultTable.Columns.Add(_table03Column4)
            _table03Column5 = New DataColumn()
            _table03Column5.ColumnName = "E"
            ResultTable.Columns.Add(_table03Column5)
            _table03Column6 = New DataColumn()
            _table03Column6.ColumnName = "F"
            ResultTable.Columns.Add(_table03Column6)

            ' Each _tableNNColumnM field is overwritten on every call and ends up pointing at the
            ' column most recently added to its table.
            _table04Column1 = New DataColumn()
            _table04Column1.ColumnName = StringResolver.Lookup(-1175622921)
            HistoryTable.Columns.Add(_table04Column1)
            _table04Column2 = New DataColumn()
            _table04Column2.ColumnName = StringResolver.Lookup(-1175623152)
            HistoryTable.Columns.Add(_table04Column2)
            _table04Column3 = New DataColumn()
            _table04Column3.ColumnName = StringResolver.Lookup(-1175622946)
            HistoryTable.Columns.Add(_table04Column3)
            _table04Column4 = New DataColumn()
            _table04Column4.ColumnName = StringResolver.Lookup(-1175623028)
            HistoryTable.Columns.Add(_table04Column4)
            _table04Column5 = New DataColumn()
            _table04Column5.ColumnName = StringResolver.Lookup(-1175622299)
            HistoryTable.Columns.Add(_table04Column5)
            _table04Column6 = New DataColumn()
            _table04Column6.ColumnName = StringResolver.Lookup(-1175622324)
            HistoryTable.Columns.Add(_table04Column6)

            _table05Column1 = New DataColumn()
            _table05Column1.ColumnName = "A"
            FilteredTable.Columns.Add(_table05Column1)
            _table05Column2 = New DataColumn()
            _table05Column2.ColumnName = "B"
            FilteredTable.Columns.Add(_table05Column2)
            _table05Column3 = New DataColumn()
            _table05Column3.ColumnName = "C"
            FilteredTable.Columns.Add(_table05Column3)
            _table05Column4 = New DataColumn()
            _table05Column4.ColumnName = "D"
            FilteredTable.Columns.Add(_table05Column4)
            _table05Column5 = New DataColumn()
            _table05Column5.ColumnName = "E"
            FilteredTable.Columns.Add(_table05Column5)
            _table05Column6 = New DataColumn()
            _table05Column6.ColumnName = "F"
            FilteredTable.Columns.Add(_table05Column6)

            _table06Column1 = New DataColumn()
            _table06Column1.ColumnName = "A"
            SecondFilteredTable.Columns.Add(_table06Column1)
            _table06Column2 = New DataColumn()
            _table06Column2.ColumnName = "B"
            SecondFilteredTable.Columns.Add(_table06Column2)
            _table06Column3 = New DataColumn()
            _table06Column3.ColumnName = "C"
            SecondFilteredTable.Columns.Add(_table06Column3)
            _table06Column4 = New DataColumn()
            _table06Column4.ColumnName = "D"
            SecondFilteredTable.Columns.Add(_table06Column4)
            _table06Column5 = New DataColumn()
            _table06Column5.ColumnName = "E"
            SecondFilteredTable.Columns.Add(_table06Column5)
            _table06Column6 = New DataColumn()
            _table06Column6.ColumnName = "F"
            SecondFilteredTable.Columns.Add(_table06Column6)

            _table07Column1 = New DataColumn()
            _table07Column1.ColumnName = StringResolver.Lookup(-1175622921)
            _checkedTable.Columns.Add(_table07Column1)
            _table07Column2 = New DataColumn()
            _table07Column2.ColumnName = StringResolver.Lookup(-1175623152)
            _checkedTable.Columns.Add(_table07Column2)
            _table07Column3 = New DataColumn()
            _table07Column3.ColumnName = StringResolver.Lookup(-1175622946)
            _checkedTable.Columns.Add(_table07Column3)
            _table07Column4 = New DataColumn()
            _table07Column4.ColumnName = StringResolver.Lookup(-1175623028)
            _checkedTable.Columns.Add(_table07Column4)
            _table07Column5 = New DataColumn()
            _table07Column5.ColumnName = StringResolver.Lookup(-1175622299)
            _checkedTable.Columns.Add(_table07Column5)
            _table07Column6 = New DataColumn()
            _table07Column6.ColumnName = StringResolver.Lookup(-1175622324)
            _checkedTable.Columns.Add(_table07Column6)

            _table08Column1 = New DataColumn()
            _table08Column1.ColumnName = StringResolver.Lookup(-1175622921)
            _otherCheckedTable.Columns.Add(_table08Column1)
            _table08Column2 = New DataColumn()
            _table08Column2.ColumnName = StringResolver.Lookup(-1175623152)
            _otherCheckedTable.Columns.Add(_table08Column2)
            _table08Column3 = New DataColumn()
            _table08Column3.ColumnName = StringResolver.Lookup(-1175622946)
            _otherCheckedTable.Columns.Add(_table08Column3)
            _table08Column4 = New DataColumn()
            _table08Column4.ColumnName = StringResolver.Lookup(-1175623028)
            _otherCheckedTable.Columns.Add(_table08Column4)
            _table08Column5 = New DataColumn()
            _table08Column5.ColumnName = StringResolver.Lookup(-1175622299)
            _otherCheckedTable.Columns.Add(_table08Column5)
            _table08Column6 = New DataColumn()
            _table08Column6.ColumnName = StringResolver.Lookup(-1175622324)
            _otherCheckedTable.Columns.Add(_table08Column6)

            _table09Column1 = New DataColumn()
            _table09Column1.ColumnName = StringResolver.Lookup(-1175622921)
            _matchTable.Columns.Add(_table09Column1)
            _table09Column2 = New DataColumn()
            _table09Column2.ColumnName = StringResolver.Lookup(-1175623152)
            _matchTable.Columns.Add(_table09Column2)
            _table09Column3 = New DataColumn()
            _table09Column3.ColumnName = StringResolver.Lookup(-1175622946)
            _matchTable.Columns.Add(_table09Column3)
            _table09Column4 = New DataColumn()
            _table09Column4.ColumnName = StringResolver.Lookup(-1175623028)
            _matchTable.Columns.Add(_table09Column4)
            _table09Column5 = New DataColumn()
            _table09Column5.ColumnName = StringResolver.Lookup(-1175622299)
            _matchTable.Columns.Add(_table09Column5)
            _table09Column6 = New DataColumn()
            _table09Column6.ColumnName = StringResolver.Lookup(-1175622324)
            _matchTable.Columns.Add(_table09Column6)

            ' _table01, _pastWinnersTable and _winningNumbersTable get identical literal column
            ' names, from No through Timestamp, so their rows share one layout.
            _table10Column1 = New DataColumn()
            _table10Column1.ColumnName = "No"
            _pastWinnersTable.Columns.Add(_table10Column1)
            _table10Column2 = New DataColumn()
            _table10Column2.ColumnName = "Ticket No."
            _pastWinnersTable.Columns.Add(_table10Column2)
            _table10Column3 = New DataColumn()
            _table10Column3.ColumnName = "Name"
            _pastWinnersTable.Columns.Add(_table10Column3)
            _table10Column4 = New DataColumn()
            _table10Column4.ColumnName = "Phone"
            _pastWinnersTable.Columns.Add(_table10Column4)
            _table10Column5 = New DataColumn()
            _table10Column5.ColumnName = "Pay1/tix"
            _pastWinnersTable.Columns.Add(_table10Column5)
            _table10Column6 = New DataColumn()
            _table10Column6.ColumnName = "Timestamp"
            _pastWinnersTable.Columns.Add(_table10Column6)

            _table11Column1 = New DataColumn()
            _table11Column1.ColumnName = StringResolver.Lookup(-1175622921)
            _finalResultTable.Columns.Add(_table11Column1)
            _table11Column2 = New DataColumn()
            _table11Column2.ColumnName = StringResolver.Lookup(-1175623152)
            _finalResultTable.Columns.Add(_table11Column2)
            _table11Column3 = New DataColumn()
            _table11Column3.ColumnName = StringResolver.Lookup(-1175622946)
            _finalResultTable.Columns.Add(_table11Column3)
            _table11Column4 = New DataColumn()
            _table11Column4.ColumnName = StringResolver.Lookup(-1175623028)
            _finalResultTable.Columns.Add(_table11Column4)
            _table11Column5 = New DataColumn()
            _table11Column5.ColumnName = StringResolver.Lookup(-1175622299)
            _finalResultTable.Columns.Add(_table11Column5)
            _table11Column6 = New DataColumn()
            _table11Column6.ColumnName = StringResolver.Lookup(-1175622324)
            _finalResultTable.Columns.Add(_table11Column6)

            ' _numbersTable has a sort column followed by five number columns, six columns in all,
            ' unlike _drawsTable below, which has six number columns and no sort column.
            _table12Column1 = New DataColumn()
            _table12Column1.ColumnName = "Sort_Number"
            _numbersTable.Columns.Add(_table12Column1)
            _table12Column2 = New DataColumn()
            _table12Column2.ColumnName = "1st_Number"
            _numbersTable.Columns.Add(_table12Column2)
            _table12Column3 = New DataColumn()
            _table12Column3.ColumnName = "2nd_Number"
            _numbersTable.Columns.Add(_table12Column3)
            _table12Column4 = New DataColumn()
            _table12Column4.ColumnName = "3rd_Number"
            _numbersTable.Columns.Add(_table12Column4)
            _table12Column5 = New DataColumn()
            _table12Column5.ColumnName = "4th_Number"
            _numbersTable.Columns.Add(_table12Column5)
            _table12Column6 = New DataColumn()
            _table12Column6.ColumnName = "5th_Number"
            _numbersTable.Columns.Add(_table12Column6)

            _table13Column1 = New DataColumn()
            _table13Column1.ColumnName = "No"
            _winningNumbersTable.Columns.Add(_table13Column1)
            _table13Column2 = New DataColumn()
            _table13Column2.ColumnName = "Ticket No."
            _winningNumbersTable.Columns.Add(_table13Column2)
            _table13Column3 = New DataColumn()
            _table13Column3.ColumnName = "Name"
            _winningNumbersTable.Columns.Add(_table13Column3)
            _table13Column4 = New DataColumn()
            _table13Column4.ColumnName = "Phone"
            _winningNumbersTable.Columns.Add(_table13Column4)
            _table13Column5 = New DataColumn()
            _table13Column5.ColumnName = "Pay1/tix"
            _winningNumbersTable.Columns.Add(_table13Column5)
            _table13Column6 = New DataColumn()
            _table13Column6.ColumnName = "Timestamp"
            _winningNumbersTable.Columns.Add(_table13Column6)

            ' _drawsTable is the last table set up. If an earlier Add throws, this table is left
            ' with no columns.
            _table14Column1 = New DataColumn()
            _table14Column1.ColumnName = "Num1"
            _drawsTable.Columns.Add(_table14Column1)
            _table14Column2 = New DataColumn()
            _table14Column2.ColumnName = "Num2"
            _drawsTable.Columns.Add(_table14Column2)
            _table14Column3 = New DataColumn()
            _table14Column3.ColumnName = "Num3"
            _drawsTable.Columns.Add(_table14Column3)
            _table14Column4 = New DataColumn()
            _table14Column4.ColumnName = "Num4"
            _drawsTable.Columns.Add(_table14Column4)
            _table14Column5 = New DataColumn()
            _table14Column5.ColumnName = "Num5"
            _drawsTable.Columns.Add(_table14Column5)
            _table14Column6 = New DataColumn()
            _table14Column6.ColumnName = "Num6"
            _drawsTable.Columns.Add(_table14Column6)
        Catch ex As Exception
            ' Any exception lands here, including the DuplicateNameException that
            ' DataColumnCollection.Add raises when a name already exists, as happens on a second
            ' call. Execution then continues after the Try with the remaining tables untouched.
            MessageBox.Show("Oops, something went horribly wrong while setting the datatable in memory for processing information!", Me.Text + " ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the grid to the clipboard using whatever ClipboardCopyMode the grid has at call time.
    ''' CopyToolStripMenuItem1_Click sets that mode just before calling.
    ''' </summary>
    Private Sub CopyGridToClipboard()
        ' With no selected cells, GetClipboardContent would have nothing to return, so the user
        ' gets an error message instead of an empty clipboard.
        If ResultGrid.SelectedCells.Count > 0 Then
            Try
                ' A grid that has selected cells has at least one row, so Rows(0) exists here.
                ' Selecting it adds the first row to the current selection rather than replacing
                ' that selection.
                ResultGrid.Rows(0).Selected = True
                ' GetClipboardContent builds a DataObject from the selected cells only.
                ' SetDataObject with one argument does not keep the data on the clipboard after
                ' the application exits.
                Clipboard.SetDataObject(ResultGrid.GetClipboardContent)
                MessageBox.Show("Successfully copied to clipboard!", Me.Text + " INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch er As System.Runtime.InteropServices.ExternalException
                ' Only ExternalException, which the clipboard API raises when it cannot be
                ' written, is caught here. Any other exception from the copy reaches the caller.
                MessageBox.Show("Cannot copy information to clipboard, size too big!", Me.Text + " INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("No DataGrid rows selected to copy to Clipboard!", Me.Text + " INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
#Region "Selection/Clipboard Copy"
    ''' <summary>
    ''' Selects every cell, so a following Copy includes the whole grid rather than only the cells
    ''' the user picked.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuItem01.Click
        ResultGrid.SelectAll()
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem02.Click
        ' The mode is set before the copy, so the clipboard gets cell values with no header row.
        ' The setting remains on the grid after the copy finishes.
        ResultGrid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        CopyGridToClipboard()
    End Sub
#End Region

    ''' <summary>
    ''' Returns the form to its starting state: the second tab shown, every check and option off,
    ''' both entry boxes empty, ten tables emptied and only GroupBox1 usable.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DropDown1Item1.Click
        ' Switching tabs first brings the reset controls into view. The rest of the method does
        ' not depend on which tab is selected.
        MainTabControl.SelectedTab = TabPage2
        ' Unchecking runs in a fixed order, from the main check boxes through OptionCheck24. Any
        ' CheckedChanged handlers on these boxes fire one by one in this same order.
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
        OptionCheck11.CheckState = CheckState.Unchecked
        OptionCheck09.CheckState = CheckState.Unchecked
        OptionCheck07.CheckState = CheckState.Unchecked
        OptionCheck05.CheckState = CheckState.Unchecked
        OptionCheck03.CheckState = CheckState.Unchecked
        CheckBox39.CheckState = CheckState.Unchecked
        CheckBox37.CheckState = CheckState.Unchecked
        CheckBox35.CheckState = CheckState.Unchecked
        CheckBox33.CheckState = CheckState.Unchecked
        CheckBox31.CheckState = CheckState.Unchecked
        OptionCheck10.CheckState = CheckState.Unchecked
        OptionCheck08.CheckState = CheckState.Unchecked
        OptionCheck06.CheckState = CheckState.Unchecked
        OptionCheck04.CheckState = CheckState.Unchecked
        OptionCheck02.CheckState = CheckState.Unchecked
        CheckBox38.CheckState = CheckState.Unchecked
        CheckBox36.CheckState = CheckState.Unchecked
        CheckBox34.CheckState = CheckState.Unchecked
        CheckBox32.CheckState = CheckState.Unchecked
        CheckBox30.CheckState = CheckState.Unchecked
        OptionCheck15.CheckState = CheckState.Unchecked
        OptionCheck17.CheckState = CheckState.Unchecked
        OptionCheck18.CheckState = CheckState.Unchecked
        OptionCheck16.CheckState = CheckState.Unchecked
        OptionCheck14.CheckState = CheckState.Unchecked
        OptionCheck13.CheckState = CheckState.Unchecked
        OptionCheck12.CheckState = CheckState.Unchecked
        OptionCheck20.CheckState = CheckState.Unchecked
        OptionCheck19.CheckState = CheckState.Unchecked
        OptionCheck22.CheckState = CheckState.Unchecked
        OptionCheck21.CheckState = CheckState.Unchecked
        OptionCheck23.CheckState = CheckState.Unchecked
        OptionCheck24.CheckState = CheckState.Unchecked
        ' Both rich text boxes are emptied. RichTextBox2 is the entry box that the step buttons
        ' re-enable when GroupBox3 opens.
        RichTextBox1.Clear()
        RichTextBox2.Clear()
        ' DataTable.Clear removes rows but keeps columns, so SetDataTable is not run again after a
        ' reset. Only these ten tables are emptied; _table01, _numbersTable, _winningNumbersTable and _drawsTable
        ' keep their rows.
        SourceTable.Clear()
        ResultTable.Clear()
        HistoryTable.Clear()
        FilteredTable.Clear()
        SecondFilteredTable.Clear()
        _checkedTable.Clear()
        _otherCheckedTable.Clear()
        _matchTable.Clear()
        _pastWinnersTable.Clear()
        _finalResultTable.Clear()
        ' Unbinding the grid before the group controls change means the old results no longer show
        ' after a reset, even though four tables still keep their rows.
        ResultGrid.DataSource = Nothing
        ' After a reset only GroupBox1 is usable. Every later group, button and toggle is
        ' disabled, so entry has to start again from the first group.
        GroupBox1.Enabled = True
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        GroupBox4.Enabled = False
        SectionGroup01.Enabled = False
        SectionGroup02.Enabled = False
        SectionGroup03.Enabled = False
        ActionButton03.Enabled = False
        ActionButton04.Enabled = False
        ActionButton05.Enabled = False
        ActionButton06.Enabled = False
        ActionButton07.Enabled = False
        ActionButton08.Enabled = False
        ActionButton09.Enabled = False
        ActionButton10.Enabled = False
        ActionButton11.Enabled = False
        ActionButton12.Enabled = False
        ActionButton13.Enabled = False
        ActionButton15.Enabled = False
        ActionButton14.Enabled = False
        ' Every caption the step methods write to is cleared, along with Label1 and Label3, so no
        ' text from the earlier run remains visible.
        CaptionLabel01.Text = String.Empty
        Label3.Text = String.Empty
        CaptionLabel03.Text = String.Empty
        CaptionLabel04.Text = String.Empty
        CaptionLabel05.Text = String.Empty
        CaptionLabel06.Text = String.Empty
        Label1.Text = String.Empty
        ' Every page label is set back to black here, including those the step buttons mark red,
        ' so no step appears current after a reset.
        PageLabel13.ForeColor = Color.Black
        PageLabel12.ForeColor = Color.Black
        PageLabel11.ForeColor = Color.Black
        PageLabel10.ForeColor = Color.Black
        PageLabel09.ForeColor = Color.Black
        PageLabel07.ForeColor = Color.Black
        PageLabel08.ForeColor = Color.Black
        PageLabel06.ForeColor = Color.Black
        PageLabel05.ForeColor = Color.Black
        PageLabel04.ForeColor = Color.Black
        PageLabel03.ForeColor = Color.Black
        PageLabel02.ForeColor = Color.Black
        ' These two items are the ones DropPastWinners enables. Turning them off again means they
        ' need another pass through ActionButton15 before they can be used.
        DropDown1Item2.Enabled = False
        DropDown1Item3.Enabled = False
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DropDown3Item2.Click
        ' Opens the compiled help file that sits next to the executable, looked up through
        ' Application.StartupPath rather than the working directory.
        Help.ShowHelp(Me, Application.StartupPath + "\Six49ScanToolHelpFileV2.chm")
    End Sub
    Private Sub MainStatisticsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MainStatisticsToolStripMenuItem.Click
        ' Show opens the statistics form without blocking, so the main form stays usable while it
        ' is open. The two handlers below use ShowDialog and block instead.
        My.Forms.frmStatistics.Show()
    End Sub
    Private Sub KenoWinningNumbersStatisticsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KenoWinningNumbersStatisticsToolStripMenuItem.Click
        ' ShowDialog keeps focus on this form until it is closed, so the main form cannot be used
        ' in the meantime.
        My.Forms.frmKNWINNER.ShowDialog()
    End Sub
    Private Sub WhatsNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DropDown3Item6.Click
        ' The change log is expected as a plain text file in the application folder. If it is
        ' absent, the user sees an information message instead of an exception.
        Dim changesFile As New FileInfo(Application.StartupPath + "\changes.txt")
        Dim contents As String
        If Not changesFile.Exists = True Then
            MessageBox.Show("Sorry, no changes currently available!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If changesFile.Exists = True Then
                ' FileInfo.ToString returns the path passed to the constructor, so ReadAllText
                ' reads the same startup-folder file whose existence was just checked. The whole
                ' text is shown in a single message box.
                contents = File.ReadAllText(changesFile.ToString)
                MessageBox.Show("Information on previous updates: " + vbNewLine + contents, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub
    Private Sub LicenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DropDown3Item3.Click
        ' Shows a fixed contact message for licensing. Nothing is checked or stored.
        MessageBox.Show("Contact Alex Sample    " + vbNewLine + " for your Licence!", Me.Text + " ABOUT", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ExchangeRateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExchangeRateToolStripMenuItem.Click
        ' Opened modally, like the winner statistics form, so the main form waits until the rates
        ' form is closed.
        My.Forms.frmExchangeRates.ShowDialog()
    End Sub
    Private Sub ExitToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles DropDown1Item6.Click
        ' Close raises the form's closing events, so any FormClosing handler runs before the
        ' application exits.
        Me.Close()
    End Sub
    Private Sub LoadPreset1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset1ToolStripMenuItem.Click
        ' Each Load Preset item replaces the whole content of TextBox1 with a stored string
        ' fetched by key, and the matching Clear item empties it again. Loading one preset after
        ' another never combines them.
        TextBox1.Text = StringResolver.Lookup(-1175621251)
    End Sub
    Private Sub ClearPreset1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset1ToolStripMenuItem.Click
        ' Each of the eight Clear Preset items does the same thing, emptying TextBox1 whichever
        ' preset was loaded.
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset2ToolStripMenuItem.Click
        TextBox1.Text = StringResolver.Lookup(-1175630248)
    End Sub
    Private Sub ClearPreset2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset2ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset3ToolStripMenuItem.Click
        TextBox1.Text = StringResolver.Lookup(-1175630609)
    End Sub
    Private Sub ClearPreset3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset3ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset4ToolStripMenuItem.Click
        TextBox1.Text = StringResolver.Lookup(-1175631194)
    End Sub
    Private Sub ClearPreset4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset4ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset5ToolStripMenuItem.Click
        ' Presets 5, 6 and 7 pass the same key, so all three menu items put identical text into
        ' TextBox1.
        TextBox1.Text = StringResolver.Lookup(-1175630981)
    End Sub
    Private Sub ClearPreset5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset5ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset6ToolStripMenuItem.Click
        TextBox1.Text = StringResolver.Lookup(-1175630981)
    End Sub
    Private Sub ClearPreset6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset6ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset7ToolStripMenuItem.Click
        TextBox1.Text = StringResolver.Lookup(-1175630981)
    End Sub
    Private Sub ClearPreset7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset7ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub
    Private Sub LoadPreset8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadPreset8ToolStripMenuItem.Click
        ' Preset 8 uses its own key, distinct from the seven above.
        TextBox1.Text = StringResolver.Lookup(-1175631604)
    End Sub
    Private Sub ClearPreset8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearPreset8ToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub

End Class
