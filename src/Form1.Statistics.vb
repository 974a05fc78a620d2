' Builds the statistics data for six-number rows read from a comma-separated file in the
' application folder, and ties saved tickets to the computer they were made on. LoadRecords fills
' _pastWinnersTable from the file and copies into _finalResultTable each ticket in _matchTable
' that matches no stored row. ShowHotColdNumbers clears the stats tables and the per-number
' counters, then calls ExportRowsToFile, which reloads _winningNumbersTable, shows it in
' DataGridView2 and rewrites the file from the grid. CountValueOccurrences adds one row's numbers
' to the 49 counters. CreateColumns must give the four stats tables their columns before rows go
' into them.
Option Explicit On
Imports System.IO
Imports System.Management
Imports System.Runtime.CompilerServices
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Partial Public Class Form1
#Region " STATS "

    '------------------------------------------------------------------------------------
    '- This routine gets the winning numbers that have been saved and moves them to the 
    '- stats table
    '------------------------------------------------------------------------------------
    Private Sub LoadRecords()


        ' Reader for the filtering pass over _matchTable. It is used only when the draw file
        ' exists.
        Dim dataReader As System.Data.DataTableReader
        Dim value_1, value_2, value_3, value_4, value_5, value_6 As Integer
        ' The path is built by plain concatenation, so any separator between folder and file name
        ' has to come from cTEXTFILE itself.
        Dim winnersFile As New FileInfo(Application.StartupPath & cTEXTFILE)
        Dim tableReader As System.Data.DataTableReader
        Dim fields As String()
        Dim catchReader As System.Data.DataTableReader

        ' A missing file is reported but does not end the method; _finalResultTable is still
        ' filled, just without filtering.
        If winnersFile.Exists = False Then
            MessageBox.Show(cINSTALLATIONERROR,
                            Me.Text & cERROR,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            ' With no draw file there is nothing to filter against, so every ticket in _matchTable
            ' goes straight into _finalResultTable.
            tableReader = _matchTable.CreateDataReader


            While tableReader.Read


                ' LUM_1 to LUM_6 are form-level fields, not locals, so after the loop they still
                ' hold the last ticket read.
                LUM_1 = tableReader.GetValue(0)
                LUM_2 = tableReader.GetValue(1)
                LUM_3 = tableReader.GetValue(2)
                LUM_4 = tableReader.GetValue(3)
                LUM_5 = tableReader.GetValue(4)
                LUM_6 = tableReader.GetValue(5)

                ' NewRow only builds a row with the table's columns; the row joins the table on
                ' Rows.Add. Values are set by position 0 to 5, so _finalResultTable must have at
                ' least six columns in ticket order.
                ROW_STATS = _finalResultTable.NewRow


                ROW_STATS(0) = LUM_1
                ROW_STATS(1) = LUM_2
                ROW_STATS(2) = LUM_3
                ROW_STATS(3) = LUM_4
                ROW_STATS(4) = LUM_5
                ROW_STATS(5) = LUM_6
                _finalResultTable.Rows.Add(ROW_STATS)

            End While

            ' AcceptChanges marks the added rows as Unchanged, so later change tracking does not
            ' report them as new.
            _finalResultTable.AcceptChanges()
        Else
            If winnersFile.Exists Then


                ' TextFieldParser splits each line on cCOMMA, and TrimWhiteSpace removes spaces
                ' around each field, so " 7 , 12" gives "7" and "12".
                Using csv As New TextFieldParser(winnersFile.ToString)
                    csv.SetDelimiters(cCOMMA)
                    csv.TrimWhiteSpace = True


                    ' Each line is one stored draw; blank lines are skipped by the parser.
                    While Not csv.EndOfData


                        Try
                            ' A line the parser cannot split throws here. A line with fewer than
                            ' six fields throws on GetValue, and a field that is not a number
                            ' throws when it is converted to Integer. All three cases go to the
                            ' Catch below. Example: "3,7,12" fails at GetValue(3). Fields after
                            ' the sixth are ignored.
                            fields = csv.ReadFields

                            ' GetValue returns the field as Object holding a String; assigning it
                            ' to an Integer converts it, so "07" becomes 7.
                            value_1 = fields.GetValue(0)
                            value_2 = fields.GetValue(1)
                            value_3 = fields.GetValue(2)
                            value_4 = fields.GetValue(3)
                            value_5 = fields.GetValue(4)
                            value_6 = fields.GetValue(5)

                            ' These rows are the comparison set that the filtering pass below
                            ' checks each ticket against.
                            ROW_STATS_WIN = _pastWinnersTable.NewRow


                            ROW_STATS_WIN(0) = value_1
                            ROW_STATS_WIN(1) = value_2
                            ROW_STATS_WIN(2) = value_3
                            ROW_STATS_WIN(3) = value_4
                            ROW_STATS_WIN(4) = value_5
                            ROW_STATS_WIN(5) = value_6
                            _pastWinnersTable.Rows.Add(ROW_STATS_WIN)

                        Catch ex As Exception
                            ' The message appears once per unreadable line, and that line adds no
                            ' row to _pastWinnersTable.
                            MessageBox.Show(cCORRUPTWINNERERROR,
                                Me.Text & cERROR,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                            ' When a draw line cannot be read, every ticket in _matchTable is
                            ' copied into _finalResultTable unfiltered. Reading then carries on with the
                            ' next line.
                            catchReader = _matchTable.CreateDataReader


                            ' These rows come on top of those the filtering pass adds later. So
                            ' each unreadable line puts another full copy of _matchTable into
                            ' _finalResultTable before filtering starts.
                            While catchReader.Read


                                LUM_1 = catchReader.GetValue(0)
                                LUM_2 = catchReader.GetValue(1)
                                LUM_3 = catchReader.GetValue(2)
                                LUM_4 = catchReader.GetValue(3)
                                LUM_5 = catchReader.GetValue(4)
                                LUM_6 = catchReader.GetValue(5)

                                ROW_STATS = _finalResultTable.NewRow

                                ROW_STATS(0) = LUM_1
                                ROW_STATS(1) = LUM_2
                                ROW_STATS(2) = LUM_3
                                ROW_STATS(3) = LUM_4
                                ROW_STATS(4) = LUM_5
                                ROW_STATS(5) = LUM_6
                                _finalResultTable.Rows.Add(ROW_STATS)

                            End While

                            _finalResultTable.AcceptChanges()
                        End Try

                    End While
                End Using
                ' Runs after the parser is disposed, once every readable line has been added.
                _pastWinnersTable.AcceptChanges()
            End If

            ' Filtering starts only after all draw lines are loaded, so each ticket is checked
            ' against the full set. It runs even when some lines failed.
            dataReader = _matchTable.CreateDataReader


            While dataReader.Read


                ' Columns 0 to 5 of _matchTable hold the ticket numbers in the same order as the
                ' stored draws.
                LUM_1 = dataReader.GetValue(0)
                LUM_2 = dataReader.GetValue(1)
                LUM_3 = dataReader.GetValue(2)
                LUM_4 = dataReader.GetValue(3)
                LUM_5 = dataReader.GetValue(4)
                LUM_6 = dataReader.GetValue(5)

                ' A new reader over _pastWinnersTable is opened for every ticket, so the work grows with
                ' tickets times draws.
                Dim winnersReader As System.Data.DataTableReader

                'This subroutine will sink out any tickets that are in the winning numbers saved table, for 
                'Statistical purposes.
                winnersReader = _pastWinnersTable.CreateDataReader
                ' isEqualCounter is a shared field and is reset for each ticket, so matches from
                ' one ticket do not carry over to the next.
                isEqualCounter = 0


                While winnersReader.Read


                    ' WIN_1 to WIN_6 are form-level fields and hold the last stored draw read once
                    ' the inner loop ends.
                    WIN_1 = winnersReader.GetValue(0)
                    WIN_2 = winnersReader.GetValue(1)
                    WIN_3 = winnersReader.GetValue(2)
                    WIN_4 = winnersReader.GetValue(3)
                    WIN_5 = winnersReader.GetValue(4)
                    WIN_6 = winnersReader.GetValue(5)


                    ' All six positions must be equal in order. Ticket 1,2,3,4,5,6 matches stored
                    ' row 1,2,3,4,5,6 but not 6,5,4,3,2,1. With And rather than AndAlso, all six
                    ' comparisons are evaluated each time.
                    If LUM_1 = WIN_1 And LUM_2 = WIN_2 And LUM_3 = WIN_3 And LUM_4 = WIN_4 And LUM_5 = WIN_5 And LUM_6 = WIN_6 Then
                        isEqualCounter = isEqualCounter + 1
                    End If

                End While
                ' The reader is closed here because a new one is created for the next ticket.
                winnersReader.Close()


                ' A ticket is kept only when it matched no stored draw. A ticket that appears
                ' twice in _matchTable and matches nothing is kept twice.
                If isEqualCounter = 0 Then
                    ROW_STATS = _finalResultTable.NewRow

                    ROW_STATS(0) = LUM_1
                    ROW_STATS(1) = LUM_2
                    ROW_STATS(2) = LUM_3
                    ROW_STATS(3) = LUM_4
                    ROW_STATS(4) = LUM_5
                    ROW_STATS(5) = LUM_6
                    _finalResultTable.Rows.Add(ROW_STATS)
                End If


            End While

            ' One AcceptChanges covers every row added by the filtering pass.
            _finalResultTable.AcceptChanges()
        End If
    End Sub

    '------------------------------------------------------------------------------------
    '- This function calculates the magic ID
    '------------------------------------------------------------------------------------
    Private Function ComputeHardwareKey() As Object

        Dim thisCharacter As Char
        ' Text from the queried WMI classes is appended in a fixed order, and the key is cut from
        ' a fixed offset. Changing the order of the queries changes every key and breaks the
        ' comparison with keys already written to ID.TXT.
        Dim mTxt As StringBuilder = New StringBuilder

        'Get Hard disk ID.
        Dim harddiskQuery = New SelectQuery("Win32_DiskDrive")
        ' The searcher runs a WQL query over Win32_DiskDrive, and the loop appends each drive's
        ' SerialNumber in the order WMI returns them. Adding or removing a drive can change the
        ' key.
        Dim searcher = New ManagementObjectSearcher(harddiskQuery)
        For Each drive As ManagementObject In searcher.Get()
            ' Append returns the same StringBuilder, so assigning the result back leaves mTxt
            ' unchanged as an object.
            mTxt = mTxt.Append(drive("SerialNumber").ToString())
        Next

        'Get PC UUID.
        Dim systemQuery = New SelectQuery("Win32_ComputerSystemProduct")
        Dim searcher1 = New ManagementObjectSearcher(systemQuery)
        For Each computer As ManagementObject In searcher1.Get()
            ' Appends the IdentifyingNumber of each Win32_ComputerSystemProduct instance.
            mTxt = mTxt.Append(computer("IdentifyingNumber").ToString())
        Next

        Dim physicalmemoryQuery = New SelectQuery("Win32_ComputerSystemProduct")
        Dim searcher2 = New ManagementObjectSearcher(physicalmemoryQuery)
        For Each memory As ManagementObject In searcher2.Get()
            mTxt = mTxt.Append(memory("SerialNumber").ToString())
        Next

        'Get the PC's motherboard ID
        Dim motherboardQuery = New SelectQuery("Win32_BaseBoard")
        Dim searcher3 = New ManagementObjectSearcher(motherboardQuery)
        For Each board As ManagementObject In searcher3.Get()
            ' The board's Model text is appended, not a serial number.
            mTxt = mTxt.Append(board("Model").ToString())
        Next

        'Get the PC's processor.
        Dim processorQuery = New SelectQuery("Win32_Processor")
        Dim searcher4 = New ManagementObjectSearcher(processorQuery)
        For Each processor As ManagementObject In searcher4.Get()
            ' The processor's UniqueId is appended for each Win32_Processor instance.
            mTxt = mTxt.Append(processor("UniqueId").ToString())
        Next

        Dim mBiosIDQuery = New SelectQuery("Win32_DiskDrive")
        Dim searcher5 = New ManagementObjectSearcher(mBiosIDQuery)
        For Each bios As ManagementObject In searcher5.Get()
            mTxt = mTxt.Append(bios("ProcessorId").ToString())
        Next

        ' The first pass keeps only ASCII letters and digits. It walks backward so that Remove
        ' shifts only characters already checked. ToUpper applies only to the test; kept
        ' characters keep their case until the final ToUpper. Example: "ab-12 C" becomes "ab12C".
        For intLoop As Integer = mTxt.Length - 1 To 0 Step -1
            thisCharacter = Char.ToUpper(mTxt(intLoop))
            If (thisCharacter >= Convert.ToChar("A")) AndAlso (thisCharacter <= Convert.ToChar("Z")) Then
            ElseIf (thisCharacter >= Convert.ToChar("0")) AndAlso (thisCharacter <= Convert.ToChar("9")) Then
            Else
                mTxt = mTxt.Remove(intLoop, 1)
            End If
        Next

        For intLoop As Integer = mTxt.Length - 1 To 0 Step -1
            thisCharacter = Char.ToUpper(mTxt(intLoop))
            Select Case thisCharacter
                Case "O"c, "0"c
                    mTxt = mTxt.Remove(intLoop, 1)
                Case "1"c
                    mTxt = mTxt.Remove(intLoop, 1)
                Case "I"c
                    mTxt = mTxt.Remove(intLoop, 1)
                Case "L"c
                    mTxt = mTxt.Remove(intLoop, 1)
            End Select

        Next

        ' Substring(8, 25) needs at least 33 characters, so shorter text is padded with 'G' up to
        ' 35. Example: 20 characters left after filtering get 15 'G's, and the key then ends in 13
        ' 'G's (indices 20 to 32).
        If mTxt.ToString().Length < 35 Then
            Dim nMissing As Integer
            Dim nLength As Integer
            nLength = mTxt.ToString().Length
            nMissing = 35 - nLength
            mTxt = mTxt.Append("G"c, nMissing)

        End If

        ' The key is the 25 characters at indices 8 to 32, in upper case. Text longer than 35 is
        ' not trimmed first, so anything after index 32 has no effect on the key.
        ComputeHardwareKey = mTxt.ToString().Substring(8, 25).ToUpper()

    End Function

    '------------------------------------------------------------------------------------
    '- This routine compares the magic id AKA system id guaranteed to be 
    '- Single from the computer it was created 
    '- This is all that is saved when you create a ticket
    '------------------------------------------------------------------------------------
    Private Sub VerifyLicenseFile()
        ' ID.TXT holds only the key; each check below computes the key again, running all WMI
        ' queries each time.
        Dim magicID As FileInfo = New FileInfo(Application.StartupPath & "//ID.TXT")
        Dim readText As String

        ' On the first run there is nothing to compare, so the current machine's key is written
        ' and accepted.
        If magicID.Exists = False Then
            ' The Object result is converted to String when it is written. WriteAllText adds no
            ' line break, so the file holds exactly the 25 characters.
            File.WriteAllText(magicID.ToString(), ComputeHardwareKey())
        Else
            readText = File.ReadAllText(magicID.ToString())

            ' The comparison is an exact, case-sensitive string match. A file edited to add a
            ' trailing line break or space no longer matches.
            If readText = ComputeHardwareKey() Then
            Else
                MessageBox.Show("Retrieving saved tickets from other computers is not allowed," &
                               Chr(13) & "This is for your protection and theirs!",
                               Me.Text & " Hacker Alert",
                               MessageBoxButtons.OK,
                               MessageBoxIcon.Error)
                ' Closing the form is the only response to a mismatch; a match does nothing.
                Me.Close()
            End If
        End If

    End Sub

    '------------------------------------------------------------------------------------
    '- This routine resets the stats tab Front End
    '------------------------------------------------------------------------------------
    Private Sub ShowHotColdNumbers(sender As Object, e As EventArgs) Handles DropDown2Item2.Click

        ' The stats tab is shown first, so the user sees it while the tables below are rebuilt.
        Me.MainTabControl.SelectedTab = Me.TabPage4

        ' DataTable.Clear removes rows but keeps the columns, so CreateColumns does not need to
        ' run again.
        _firstLineTable.Clear()
        _secondLineTable.Clear()
        _firstColumnTable.Clear()
        _secondColumnTable.Clear()
        _winningNumbersTable.Clear()

        ' _drawCount1 to _drawCount49 count, for each number from 1 to 49, how many rows contain
        ' it. They are zeroed so that clicking again recounts instead of adding to the old totals.
        _drawCount1 = 0
        _drawCount2 = 0
        _drawCount3 = 0
        _drawCount4 = 0
        _drawCount5 = 0
        _drawCount6 = 0
        _drawCount7 = 0
        _drawCount8 = 0
        _drawCount9 = 0
        _drawCount10 = 0
        _drawCount11 = 0
        _drawCount12 = 0
        _drawCount13 = 0
        _drawCount14 = 0
        _drawCount15 = 0
        _drawCount16 = 0
        _drawCount17 = 0
        _drawCount18 = 0
        _drawCount19 = 0
        _drawCount20 = 0
        _drawCount21 = 0
        _drawCount22 = 0
        _drawCount23 = 0
        _drawCount24 = 0
        _drawCount25 = 0
        _drawCount26 = 0
        _drawCount27 = 0
        _drawCount28 = 0
        _drawCount29 = 0
        _drawCount30 = 0
        _drawCount31 = 0
        _drawCount32 = 0
        _drawCount33 = 0
        _drawCount34 = 0
        _drawCount35 = 0
        _drawCount36 = 0
        _drawCount37 = 0
        _drawCount38 = 0
        _drawCount39 = 0
        _drawCount40 = 0
        _drawCount41 = 0
        _drawCount42 = 0
        _drawCount43 = 0
        _drawCount44 = 0
        _drawCount45 = 0
        _drawCount46 = 0
        _drawCount47 = 0
        _drawCount48 = 0
        _drawCount49 = 0

        ' _hitTally1 to _hitTally49 are zeroed for the same reason, one tally per number.
        _hitTally1 = 0
        _hitTally2 = 0
        _hitTally3 = 0
        _hitTally4 = 0
        _hitTally5 = 0
        _hitTally6 = 0
        _hitTally7 = 0
        _hitTally8 = 0
        _hitTally9 = 0
        _hitTally10 = 0
        _hitTally11 = 0
        _hitTally12 = 0
        _hitTally13 = 0
        _hitTally14 = 0
        _hitTally15 = 0
        _hitTally16 = 0
        _hitTally17 = 0
        _hitTally18 = 0
        _hitTally19 = 0
        _hitTally20 = 0
        _hitTally21 = 0
        _hitTally22 = 0
        _hitTally23 = 0
        _hitTally24 = 0
        _hitTally25 = 0
        _hitTally26 = 0
        _hitTally27 = 0
        _hitTally28 = 0
        _hitTally29 = 0
        _hitTally30 = 0
        _hitTally31 = 0
        _hitTally32 = 0
        _hitTally33 = 0
        _hitTally34 = 0
        _hitTally35 = 0
        _hitTally36 = 0
        _hitTally37 = 0
        _hitTally38 = 0
        _hitTally39 = 0
        _hitTally40 = 0
        _hitTally41 = 0
        _hitTally42 = 0
        _hitTally43 = 0
        _hitTally44 = 0
        _hitTally45 = 0
        _hitTally46 = 0
        _hitTally47 = 0
        _hitTally48 = 0
        _hitTally49 = 0
        ' The export runs first, so the file is rewritten and DataGridView2 is rebound before
        ' LoadFirstFile, LoadSecondFile and ConfigureCharts run.
        ExportRowsToFile()
        LoadFirstFile()
        LoadSecondFile()
        ConfigureCharts()
    End Sub

    '------------------------------------------------------------------------------------
    '- This routine builds the tables to hold the stats
    '------------------------------------------------------------------------------------
    Private Sub CreateColumns()
        ' Must run only once per table set, because adding a second column named "no" to the same
        ' table throws. The two line tables get the columns BuildResultRows writes, the two column
        ' tables those BuildFrequencyTables writes. No DataType is set, so the columns hold strings.
        _table15Column1 = New DataColumn
        ' Columns sit at positions 0, 1 and 2 in the order added here. Code that reads or writes
        ' these tables by index depends on that order.
        _table15Column1.ColumnName = "no"
        _firstLineTable.Columns.Add(_table15Column1)

        _table15Column2 = New DataColumn
        _table15Column2.ColumnName = "percentage"
        _firstLineTable.Columns.Add(_table15Column2)

        _table15Column3 = New DataColumn
        _table15Column3.ColumnName = "summary"
        _firstLineTable.Columns.Add(_table15Column3)

        _table16Column1 = New DataColumn
        _table16Column1.ColumnName = "no"
        _secondLineTable.Columns.Add(_table16Column1)

        _table16Column2 = New DataColumn
        _table16Column2.ColumnName = "percentage"
        _secondLineTable.Columns.Add(_table16Column2)

        _table16Column3 = New DataColumn
        _table16Column3.ColumnName = "summary"
        _secondLineTable.Columns.Add(_table16Column3)

        ' The column tables use names that differ from the line tables (Numbers, Percentage,
        ' Average), so code shared between the two sets cannot use one set of names.
        _table17Column1 = New DataColumn
        _table17Column1.ColumnName = "Numbers"
        _firstColumnTable.Columns.Add(_table17Column1)

        _table17Column2 = New DataColumn
        _table17Column2.ColumnName = "Percentage"
        _firstColumnTable.Columns.Add(_table17Column2)

        _table17Column3 = New DataColumn
        _table17Column3.ColumnName = "Average"
        _firstColumnTable.Columns.Add(_table17Column3)

        _table18Column1 = New DataColumn
        _table18Column1.ColumnName = "Numbers"
        _secondColumnTable.Columns.Add(_table18Column1)

        _table18Column2 = New DataColumn
        _table18Column2.ColumnName = "Percentage"
        _secondColumnTable.Columns.Add(_table18Column2)

        _table18Column3 = New DataColumn
        _table18Column3.ColumnName = "Average"
        _secondColumnTable.Columns.Add(_table18Column3)
    End Sub

    '------------------------------------------------------------------------------------
    '- This routine reads the saved numbers into the grid and writes the grid to the 
    '- Text file of the application
    '------------------------------------------------------------------------------------
    <MethodImpl(MethodImplOptions.NoInlining Or MethodImplOptions.NoOptimization)>
    Private Sub ExportRowsToFile()

        ' These locals hide the form-level LUM_ fields of the same names, so this method leaves
        ' those fields untouched.
        Dim LUM_1, LUM_2, LUM_3, LUM_4, LUM_5, LUM_6 As Integer
        Dim rowCount As Integer
        Dim winnersFile As New FileInfo(Application.StartupPath & cTEXTFILE)
        Dim fields As String()
        Dim i As Integer
        Dim j As Integer
        Dim lineText As String
        Dim writer As StreamWriter

        ' With no file, nothing is loaded or written; DataGridView2 keeps its previous data
        ' source.
        If winnersFile.Exists = False Then
            MessageBox.Show(cINSTALLATIONERROR1,
                            Me.Text & cERROR1,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        Else

            If winnersFile.Exists Then
                Using csv As New TextFieldParser(winnersFile.ToString)
                    csv.SetDelimiters(cCOMMA)
                    csv.TrimWhiteSpace = True
                    ' rowCount counts only lines that were parsed and added.
                    rowCount = 0


                    While Not csv.EndOfData


                        '*****************************************************
                        ' VB will catch the error if a line cannot be read
                        '*****************************************************
                        Try
                            ' Parsing follows the same rules as LoadRecords: short, malformed or
                            ' non-numeric lines throw and go to the Catch.
                            fields = csv.ReadFields

                            LUM_1 = fields.GetValue(0)
                            LUM_2 = fields.GetValue(1)
                            LUM_3 = fields.GetValue(2)
                            LUM_4 = fields.GetValue(3)
                            LUM_5 = fields.GetValue(4)
                            LUM_6 = fields.GetValue(5)

                            ' Rows are appended to _winningNumbersTable, which ShowHotColdNumbers has emptied.
                            ROW_WIN = _winningNumbersTable.NewRow


                            ROW_WIN(0) = LUM_1
                            ROW_WIN(1) = LUM_2
                            ROW_WIN(2) = LUM_3
                            ROW_WIN(3) = LUM_4
                            ROW_WIN(4) = LUM_5
                            ROW_WIN(5) = LUM_6
                            _winningNumbersTable.Rows.Add(ROW_WIN)
                            rowCount = rowCount + 1
                        Catch exA As Exception
                            ' An unreadable line is reported and skipped; parsing continues with
                            ' the next line.
                            MessageBox.Show(cINSTALLATIONERROR2,
                                    Me.Text & cERROR1,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)


                        End Try

                    End While
                End Using
                ' Binding after AcceptChanges shows the rows as loaded data rather than pending
                ' additions.
                _winningNumbersTable.AcceptChanges()
                DataGridView2.DataSource = _winningNumbersTable

            End If

            ' The limit uses the grid's own row count rather than rowCount. With fewer than 50
            ' rows the file is left as it was.
            If DataGridView2.Rows.Count < 50 Then
                MessageBox.Show("At least 50 rows of numbers are needed to save the stats.",
                                Me.Text & cERROR1,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            Else
                i = 0
                j = 0
                lineText = String.Empty
                Try
                    ' Output goes first to a separate file named by cTEXTFILE_1. False means an
                    ' existing copy is overwritten, not appended to.
                    writer = New StreamWriter(Application.StartupPath & cTEXTFILE_1, False)
                    j = 0
                    ' Only grid rows 0 to 49 are written. If the file had 120 readable rows, the
                    ' rewritten file keeps the first 50 and the rest are lost when the copy below
                    ' replaces the original.
                    While j <= 49
                        ' Every grid column is joined with cCOMMA, with no comma after the last
                        ' one. A row 3,7,12,20,33,41 becomes the line "3,7,12,20,33,41".
                        For i = 0 To DataGridView2.Columns.Count - 1
                            Dim cellText As String
                            ' An empty (DBNull) cell becomes an empty field, so the line keeps the
                            ' same number of commas.
                            If Not TypeOf DataGridView2.Item(i, j).Value Is DBNull Then

                                cellText = CStr(DataGridView2.Item(i, j).Value)

                            Else
                                cellText = String.Empty
                            End If
                            If i = (DataGridView2.Columns.Count - 1) Then
                                lineText += cellText
                            Else
                                lineText = lineText + cellText + cCOMMA
                            End If
                        Next

                        writer.WriteLine(lineText)

                        ' The buffer is reset after each line; without this, each line would
                        ' repeat all earlier rows.
                        lineText = String.Empty
                        j = j + 1
                    End While
                    writer.Close()
                Catch ex As Exception
                    ' A write error is only reported. Whatever part of the work file was already
                    ' written still exists, and the copy step below still runs.
                    MessageBox.Show(cNUMBERPROBLEM,
                           Me.Text & cERROR1,
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Error)
                Finally

                    FileClose(1)
                End Try

                ' The main file is replaced only by copying the finished work file over it with
                ' overwrite set. The work file is then deleted, so a later run starts without one.
                Dim workCopy As FileInfo = New FileInfo(Application.StartupPath & cTEXTFILE_1)

                If workCopy.Exists Then
                    workCopy.CopyTo(Application.StartupPath & cTEXTFILE, True)
                    workCopy.Delete()
                End If
            End If
        End If

    End Sub

    '------------------------------------------------------------------------------------
    '- This routine Compiles the stats
    '------------------------------------------------------------------------------------
    Private Sub CountValueOccurrences()

        ' Each test asks whether number n is in any of the six fields of the current row held in
        ' _firstFileNumber1 to _firstFileNumber6. A row counts once per number even if the number
        ' repeats: in 5,5,9,14,22,30, _drawCount5 rises by 1.
        If _firstFileNumber1 = 1 Or _firstFileNumber2 = 1 Or _firstFileNumber3 = 1 Or _firstFileNumber4 = 1 Or _firstFileNumber5 = 1 Or _firstFileNumber6 = 1 Then
            _drawCount1 = _drawCount1 + 1
        End If

        If _firstFileNumber1 = 2 Or _firstFileNumber2 = 2 Or _firstFileNumber3 = 2 Or _firstFileNumber4 = 2 Or _firstFileNumber5 = 2 Or _firstFileNumber6 = 2 Then
            _drawCount2 = _drawCount2 + 1
        End If

        If _firstFileNumber1 = 3 Or _firstFileNumber2 = 3 Or _firstFileNumber3 = 3 Or _firstFileNumber4 = 3 Or _firstFileNumber5 = 3 Or _firstFileNumber6 = 3 Then
            _drawCount3 = _drawCount3 + 1
        End If

        If _firstFileNumber1 = 4 Or _firstFileNumber2 = 4 Or _firstFileNumber3 = 4 Or _firstFileNumber4 = 4 Or _firstFileNumber5 = 4 Or _firstFileNumber6 = 4 Then
            _drawCount4 = _drawCount4 + 1
        End If

        If _firstFileNumber1 = 5 Or _firstFileNumber2 = 5 Or _firstFileNumber3 = 5 Or _firstFileNumber4 = 5 Or _firstFileNumber5 = 5 Or _firstFileNumber6 = 5 Then
            _drawCount5 = _drawCount5 + 1
        End If

        If _firstFileNumber1 = 6 Or _firstFileNumber2 = 6 Or _firstFileNumber3 = 6 Or _firstFileNumber4 = 6 Or _firstFileNumber5 = 6 Or _firstFileNumber6 = 6 Then
            _drawCount6 = _drawCount6 + 1
        End If

        If _firstFileNumber1 = 7 Or _firstFileNumber2 = 7 Or _firstFileNumber3 = 7 Or _firstFileNumber4 = 7 Or _firstFileNumber5 = 7 Or _firstFileNumber6 = 7 Then
            _drawCount7 = _drawCount7 + 1
        End If

        If _firstFileNumber1 = 8 Or _firstFileNumber2 = 8 Or _firstFileNumber3 = 8 Or _firstFileNumber4 = 8 Or _firstFileNumber5 = 8 Or _firstFileNumber6 = 8 Then
            _drawCount8 = _drawCount8 + 1
        End If

        If _firstFileNumber1 = 9 Or _firstFileNumber2 = 9 Or _firstFileNumber3 = 9 Or _firstFileNumber4 = 9 Or _firstFileNumber5 = 9 Or _firstFileNumber6 = 9 Then
            _drawCount9 = _drawCount9 + 1
        End If

        ' Two-digit numbers follow the same pattern. Each test is independent, so one row raises
        ' up to six different counters.
        If _firstFileNumber1 = 10 Or _firstFileNumber2 = 10 Or _firstFileNumber3 = 10 Or _firstFileNumber4 = 10 Or _firstFileNumber5 = 10 Or _firstFileNumber6 = 10 Then
            _drawCount10 = _drawCount10 + 1
        End If

        If _firstFileNumber1 = 11 Or _firstFileNumber2 = 11 Or _firstFileNumber3 = 11 Or _firstFileNumber4 = 11 Or _firstFileNumber5 = 11 Or _firstFileNumber6 = 11 Then
            _drawCount11 = _drawCount11 + 1
        End If

        If _firstFileNumber1 = 12 Or _firstFileNumber2 = 12 Or _firstFileNumber3 = 12 Or _firstFileNumber4 = 12 Or _firstFileNumber5 = 12 Or _firstFileNumber6 = 12 Then
            _drawCount12 = _drawCount12 + 1
        End If

        If _firstFileNumber1 = 13 Or _firstFileNumber2 = 13 Or _firstFileNumber3 = 13 Or _firstFileNumber4 = 13 Or _firstFileNumber5 = 13 Or _firstFileNumber6 = 13 Then
            _drawCount13 = _drawCount13 + 1
        End If

        If _firstFileNumber1 = 14 Or _firstFileNumber2 = 14 Or _firstFileNumber3 = 14 Or _firstFileNumber4 = 14 Or _firstFileNumber5 = 14 Or _firstFileNumber6 = 14 Then
            _drawCount14 = _drawCount14 + 1
        End If

        If _firstFileNumber1 = 15 Or _firstFileNumber2 = 15 Or _firstFileNumber3 = 15 Or _firstFileNumber4 = 15 Or _firstFileNumber5 = 15 Or _firstFileNumber6 = 15 Then
            _drawCount15 = _drawCount15 + 1
        End If

        If _firstFileNumber1 = 16 Or _firstFileNumber2 = 16 Or _firstFileNumber3 = 16 Or _firstFileNumber4 = 16 Or _firstFileNumber5 = 16 Or _firstFileNumber6 = 16 Then
            _drawCount16 = _drawCount16 + 1
        End If

        If _firstFileNumber1 = 17 Or _firstFileNumber2 = 17 Or _firstFileNumber3 = 17 Or _firstFileNumber4 = 17 Or _firstFileNumber5 = 17 Or _firstFileNumber6 = 17 Then
            _drawCount17 = _drawCount17 + 1
        End If

        If _firstFileNumber1 = 18 Or _firstFileNumber2 = 18 Or _firstFileNumber3 = 18 Or _firstFileNumber4 = 18 Or _firstFileNumber5 = 18 Or _firstFileNumber6 = 18 Then
            _drawCount18 = _drawCount18 + 1
        End If

        If _firstFileNumber1 = 19 Or _firstFileNumber2 = 19 Or _firstFileNumber3 = 19 Or _firstFileNumber4 = 19 Or _firstFileNumber5 = 19 Or _firstFileNumber6 = 19 Then
            _drawCount19 = _drawCount19 + 1
        End If

        If _firstFileNumber1 = 20 Or _firstFileNumber2 = 20 Or _firstFileNumber3 = 20 Or _firstFileNumber4 = 20 Or _firstFileNumber5 = 20 Or _firstFileNumber6 = 20 Then
            _drawCount20 = _drawCount20 + 1
        End If

        If _firstFileNumber1 = 21 Or _firstFileNumber2 = 21 Or _firstFileNumber3 = 21 Or _firstFileNumber4 = 21 Or _firstFileNumber5 = 21 Or _firstFileNumber6 = 21 Then
            _drawCount21 = _drawCount21 + 1
        End If

        If _firstFileNumber1 = 22 Or _firstFileNumber2 = 22 Or _firstFileNumber3 = 22 Or _firstFileNumber4 = 22 Or _firstFileNumber5 = 22 Or _firstFileNumber6 = 22 Then
            _drawCount22 = _drawCount22 + 1
        End If

        If _firstFileNumber1 = 23 Or _firstFileNumber2 = 23 Or _firstFileNumber3 = 23 Or _firstFileNumber4 = 23 Or _firstFileNumber5 = 23 Or _firstFileNumber6 = 23 Then
            _drawCount23 = _drawCount23 + 1
        End If

        If _firstFileNumber1 = 24 Or _firstFileNumber2 = 24 Or _firstFileNumber3 = 24 Or _firstFileNumber4 = 24 Or _firstFileNumber5 = 24 Or _firstFileNumber6 = 24 Then
            _drawCount24 = _drawCount24 + 1
        End If

        If _firstFileNumber1 = 25 Or _firstFileNumber2 = 25 Or _firstFileNumber3 = 25 Or _firstFileNumber4 = 25 Or _firstFileNumber5 = 25 Or _firstFileNumber6 = 25 Then
            _drawCount25 = _drawCount25 + 1
        End If

        If _firstFileNumber1 = 26 Or _firstFileNumber2 = 26 Or _firstFileNumber3 = 26 Or _firstFileNumber4 = 26 Or _firstFileNumber5 = 26 Or _firstFileNumber6 = 26 Then
            _drawCount26 = _drawCount26 + 1
        End If

        If _firstFileNumber1 = 27 Or _firstFileNumber2 = 27 Or _firstFileNumber3 = 27 Or _firstFileNumber4 = 27 Or _firstFileNumber5 = 27 Or _firstFileNumber6 = 27 Then
            _drawCount27 = _drawCount27 + 1
        End If

        If _firstFileNumber1 = 28 Or _firstFileNumber2 = 28 Or _firstFileNumber3 = 28 Or _firstFileNumber4 = 28 Or _firstFileNumber5 = 28 Or _firstFileNumber6 = 28 Then
            _drawCount28 = _drawCount28 + 1
        End If

        If _firstFileNumber1 = 29 Or _firstFileNumber2 = 29 Or _firstFileNumber3 = 29 Or _firstFileNumber4 = 29 Or _firstFileNumber5 = 29 Or _firstFileNumber6 = 29 Then
            _drawCount29 = _drawCount29 + 1
        End If

        If _firstFileNumber1 = 30 Or _firstFileNumber2 = 30 Or _firstFileNumber3 = 30 Or _firstFileNumber4 = 30 Or _firstFileNumber5 = 30 Or _firstFileNumber6 = 30 Then
            _drawCount30 = _drawCount30 + 1
        End If

        If _firstFileNumber1 = 31 Or _firstFileNumber2 = 31 Or _firstFileNumber3 = 31 Or _firstFileNumber4 = 31 Or _firstFileNumber5 = 31 Or _firstFileNumber6 = 31 Then
            _drawCount31 = _drawCount31 + 1
        End If

        If _firstFileNumber1 = 32 Or _firstFileNumber2 = 32 Or _firstFileNumber3 = 32 Or _firstFileNumber4 = 32 Or _firstFileNumber5 = 32 Or _firstFileNumber6 = 32 Then
            _drawCount32 = _drawCount32 + 1
        End If

        If _firstFileNumber1 = 33 Or _firstFileNumber2 = 33 Or _firstFileNumber3 = 33 Or _firstFileNumber4 = 33 Or _firstFileNumber5 = 33 Or _firstFileNumber6 = 33 Then
            _drawCount33 = _drawCount33 + 1
        End If

        If _firstFileNumber1 = 34 Or _firstFileNumber2 = 34 Or _firstFileNumber3 = 34 Or _firstFileNumber4 = 34 Or _firstFileNumber5 = 34 Or _firstFileNumber6 = 34 Then
            _drawCount34 = _drawCount34 + 1
        End If

        If _firstFileNumber1 = 35 Or _firstFileNumber2 = 35 Or _firstFileNumber3 = 35 Or _firstFileNumber4 = 35 Or _firstFileNumber5 = 35 Or _firstFileNumber6 = 35 Then
            _drawCount35 = _drawCount35 + 1
        End If

        If _firstFileNumber1 = 36 Or _firstFileNumber2 = 36 Or _firstFileNumber3 = 36 Or _firstFileNumber4 = 36 Or _firstFileNumber5 = 36 Or _firstFileNumber6 = 36 Then
            _drawCount36 = _drawCount36 + 1
        End If

        If _firstFileNumber1 = 37 Or _firstFileNumber2 = 37 Or _firstFileNumber3 = 37 Or _firstFileNumber4 = 37 Or _firstFileNumber5 = 37 Or _firstFileNumber6 = 37 Then
            _drawCount37 = _drawCount37 + 1
        End If

        If _firstFileNumber1 = 38 Or _firstFileNumber2 = 38 Or _firstFileNumber3 = 38 Or _firstFileNumber4 = 38 Or _firstFileNumber5 = 38 Or _firstFileNumber6 = 38 Then
            _drawCount38 = _drawCount38 + 1
        End If

        If _firstFileNumber1 = 39 Or _firstFileNumber2 = 39 Or _firstFileNumber3 = 39 Or _firstFileNumber4 = 39 Or _firstFileNumber5 = 39 Or _firstFileNumber6 = 39 Then
            _drawCount39 = _drawCount39 + 1
        End If

        If _firstFileNumber1 = 40 Or _firstFileNumber2 = 40 Or _firstFileNumber3 = 40 Or _firstFileNumber4 = 40 Or _firstFileNumber5 = 40 Or _firstFileNumber6 = 40 Then
            _drawCount40 = _drawCount40 + 1
        End If

        If _firstFileNumber1 = 41 Or _firstFileNumber2 = 41 Or _firstFileNumber3 = 41 Or _firstFileNumber4 = 41 Or _firstFileNumber5 = 41 Or _firstFileNumber6 = 41 Then
            _drawCount41 = _drawCount41 + 1
        End If

        If _firstFileNumber1 = 42 Or _firstFileNumber2 = 42 Or _firstFileNumber3 = 42 Or _firstFileNumber4 = 42 Or _firstFileNumber5 = 42 Or _firstFileNumber6 = 42 Then
            _drawCount42 = _drawCount42 + 1
        End If

        If _firstFileNumber1 = 43 Or _firstFileNumber2 = 43 Or _firstFileNumber3 = 43 Or _firstFileNumber4 = 43 Or _firstFileNumber5 = 43 Or _firstFileNumber6 = 43 Then
            _drawCount43 = _drawCount43 + 1
        End If

        If _firstFileNumber1 = 44 Or _firstFileNumber2 = 44 Or _firstFileNumber3 = 44 Or _firstFileNumber4 = 44 Or _firstFileNumber5 = 44 Or _firstFileNumber6 = 44 Then
            _drawCount44 = _drawCount44 + 1
        End If

        If _firstFileNumber1 = 45 Or _firstFileNumber2 = 45 Or _firstFileNumber3 = 45 Or _firstFileNumber4 = 45 Or _firstFileNumber5 = 45 Or _firstFileNumber6 = 45 Then
            _drawCount45 = _drawCount45 + 1
        End If

        If _firstFileNumber1 = 46 Or _firstFileNumber2 = 46 Or _firstFileNumber3 = 46 Or _firstFileNumber4 = 46 Or _firstFileNumber5 = 46 Or _firstFileNumber6 = 46 Then
            _drawCount46 = _drawCount46 + 1
        End If

        If _firstFileNumber1 = 47 Or _firstFileNumber2 = 47 Or _firstFileNumber3 = 47 Or _firstFileNumber4 = 47 Or _firstFileNumber5 = 47 Or _firstFileNumber6 = 47 Then
            _drawCount47 = _drawCount47 + 1
        End If

        If _firstFileNumber1 = 48 Or _firstFileNumber2 = 48 Or _firstFileNumber3 = 48 Or _firstFileNumber4 = 48 Or _firstFileNumber5 = 48 Or _firstFileNumber6 = 48 Then
            _drawCount48 = _drawCount48 + 1
        End If

        ' 49 is the highest number counted; values below 1 or above 49 do not change any counter.
        If _firstFileNumber1 = 49 Or _firstFileNumber2 = 49 Or _firstFileNumber3 = 49 Or _firstFileNumber4 = 49 Or _firstFileNumber5 = 49 Or _firstFileNumber6 = 49 Then
            _drawCount49 = _drawCount49 + 1
        End If

    End Sub

#End Region

End Class
