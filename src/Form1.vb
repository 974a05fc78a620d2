<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field is wrapped in a property. Methods with a Handles clause on it are
    ''' attached when a control is assigned and detached when the field is replaced or set to
    ''' Nothing. Renaming a field breaks every Handles clause that names it. Friend scope lets any
    ''' code in the assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container, so hiding or moving it applies to every control inside it. While
    ''' it is disabled, each child's Enabled reads False even if the child's own setting is True.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text returns plain text and Rtf carries the formatting. Assigning Text throws away any
    ''' formatting already applied, while AppendText adds to the end and keeps what is already
    ''' shown.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Click is raised by a mouse click, by Enter or Space while the button has focus, and by
    ''' PerformClick from code, so a handler attached through WithEvents runs in each of these
    ''' cases.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items on a ToolStrip are not members of the form's Controls collection. They are reached
    ''' through ToolStrip1.Items or a drop-down button's DropDownItems, so a loop over Controls
    ''' never finds them.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lines builds a new array from Text each time it is read. Reading it inside a loop repeats
    ''' that split on every pass, and writing to an element of the returned array does not change
    ''' the box.
    ''' </summary>
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabIndex values count within the container that holds a control. Pressing Tab inside this
    ''' box walks its children by their own TabIndex order before moving on to the box's next
    ''' sibling.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The order in which fields are declared has no effect on layout, tab order or z-order. Those
    ''' come from TabIndex and from the order controls are added to their parent. CheckBox1 to
    ''' CheckBox63 are separate fields, so each must be referenced by name rather than by a number
    ''' in a loop.
    ''' </summary>
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a user click does. Any handler
    ''' attached through WithEvents also runs once per box during a bulk check or clear.
    ''' </summary>
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checked is True whenever CheckState is not Unchecked. With ThreeState switched on, an
    ''' Indeterminate box therefore also reads as Checked.
    ''' </summary>
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' AllowUserToAddRows defaults to True. While it is on, Rows includes the blank placeholder row
    ''' at the end, so Rows.Count is one more than the rows holding data, and that last row's
    ''' IsNewRow is True.
    ''' </summary>
    Friend WithEvents dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ToolTip is a component, not a control, so it takes no place on the form. It shows text only
    ''' for controls given a tip through SetToolTip or the designer's "ToolTip on ToolTip1"
    ''' property.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button set as the form's AcceptButton or CancelButton has its Click raised by Enter or
    ''' Escape anywhere on the form, not only when the button itself has focus.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls.Find looks up a control by its Name property and can search nested containers. It
    ''' returns an empty array when Name differs from the field name, so renaming one without the
    ''' other breaks such lookups.
    ''' </summary>
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ContextMenuStrip opens only over controls whose ContextMenuStrip property points at it.
    ''' Its SourceControl property tells a handler which of those controls was right-clicked.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySelectedRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' Clicking a drop-down button opens its DropDownItems. Each item then raises its own Click
    ''' event, separate from any Click on the button itself.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EULAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the selected TabPage is visible, but controls on the other pages still exist and keep
    ''' their values. Code can read or set them whichever tab is showing. SelectedIndex counts from
    ''' 0 in the order of the TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Setting a TabPage's Visible to False does not remove its tab from the strip. Only taking the
    ''' page out of TabControl1.TabPages hides the tab.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents fileDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents historyDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewOrUpdateResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HotColdNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Chart lives in System.Windows.Forms.DataVisualization, a separate assembly in .NET Framework
    ''' 4.0, so the project must keep that reference or these fields will not compile.
    ''' </summary>
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView cell events report RowIndex -1 for column-header cells and ColumnIndex -1 for
    ''' row-header cells. Indexing Rows or Cells with those values throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents tdgv As System.Windows.Forms.DataGridView
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectAll on a DataGridView does nothing while the grid's MultiSelect is False. Likewise,
    ''' SelectedRows holds at most one row in that mode.
    ''' </summary>
    Friend WithEvents dgv2 As System.Windows.Forms.DataGridView
    Friend WithEvents updateResultsButton As System.Windows.Forms.Button
    Friend WithEvents importResultsButton As System.Windows.Forms.Button
    Friend WithEvents addResultsButton As System.Windows.Forms.Button
    Friend WithEvents showResultsButton As System.Windows.Forms.Button
    ''' <summary>
    ''' SaveFile with only a path writes RTF markup, which a plain-text reader shows raw. Passing
    ''' RichTextBoxStreamType.PlainText writes just the visible text.
    ''' </summary>
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents ExportToFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TextBox.Text is never Nothing. CInt on it throws InvalidCastException when it is blank or
    ''' holds no number, whereas Integer.TryParse returns False and leaves 0 in its output argument.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' A grid bound to a DataTable displays it through a DataView. Clicking a column header
    ''' re-sorts the display only, so after a sort a grid row index no longer equals the row's index
    ''' in the table; DataBoundItem gives the matching DataRowView.
    ''' </summary>
    Friend WithEvents dgvResults As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Clicking a LinkLabel raises LinkClicked and does nothing more: it opens nothing on its own,
    ''' and LinkVisited stays False unless code sets it.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength limits what a user types or pastes, but not text assigned in code. A value set
    ''' through Text can therefore be longer than MaxLength.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' ReadOnly stops the user from editing but not code. Assigning Text still replaces the
    ''' contents, and the user can still select and copy them.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents DemoIdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DemoFullVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A DataRow made by NewRow carries its table's schema and stays Detached until it is added. It
    ''' can be added only to the table that created it, and adding it a second time throws. Writing
    ''' to this field after Rows.Add edits the row already in the table, so each new row needs its
    ''' own NewRow call.
    ''' </summary>
    Private _drawRow As System.Data.DataRow
    ''' <summary>
    ''' ResultRow and _resultRow differ by the underscore. Although Visual Basic names ignore case,
    ''' these are two separate fields, and assigning one leaves the other unchanged.
    ''' </summary>
    Private ResultRow As System.Data.DataRow
    ''' <summary>
    ''' Indexing a DataRow by column name returns Object. A cell holding DBNull.Value makes CInt
    ''' throw InvalidCastException, and IsNull on the row tells such cells apart before converting.
    ''' </summary>
    Private _resultRow As System.Data.DataRow
    ''' <summary>
    ''' Rows returned by DataTable.Select or reached through a DataView are the table's own row
    ''' objects, not copies. Writing a value through one of these fields edits the source table
    ''' directly.
    ''' </summary>
    Private FilteredRow As System.Data.DataRow
    Private SecondFilteredRow As System.Data.DataRow
    ''' <summary>
    ''' Delete leaves a row in the table with RowState Deleted until AcceptChanges runs. Until then,
    ''' reading its current values throws DeletedRowInaccessibleException.
    ''' </summary>
    Private _checkedRow As System.Data.DataRow
    Private _otherCheckedRow As System.Data.DataRow
    ''' <summary>
    ''' Comparing two DataRow variables with Is tests identity. Two rows with equal values in every
    ''' column are still different rows and compare as not the same.
    ''' </summary>
    Private _matchRow As System.Data.DataRow
    ''' <summary>
    ''' Every DataRow field starts as Nothing when the form is created. Reading a column through one
    ''' that has never been assigned throws NullReferenceException.
    ''' </summary>
    Private _currentRow As System.Data.DataRow
    ''' <summary>
    ''' Passing a row to Rows.Add moves its RowState from Detached to Added. It becomes Unchanged
    ''' only after AcceptChanges on the row, its table or the DataSet.
    ''' </summary>
    Private _newRow As System.Data.DataRow
    ''' <summary>
    ''' Cipher output is raw bytes. Kept as text, it decrypts again only if the step from bytes to
    ''' text is exactly reversible, as Base64 is; arbitrary bytes pushed through a character
    ''' encoding can change.
    ''' </summary>
    Private _cryptoText As String
    ''' <summary>
    ''' A String field starts as Nothing. The = operator and Len treat Nothing like a zero-length
    ''' string, but calling a member such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Private _filePath As String
    Private _fileSuffix As String
    ''' <summary>
    ''' A sum of six distinct values from 1 to 49 lies between 21 (1+2+3+4+5+6) and 279
    ''' (44+45+46+47+48+49), well inside Integer range.
    ''' </summary>
    Private _numberSum As Integer
    ''' <summary>
    ''' Integer fields start at 0 when the form object is created. A 0 left in one of these six
    ''' slots cannot be a number from the 1 to 49 pool.
    ''' </summary>
    Private _firstNumber As Integer
    Private _secondNumber As Integer
    Private _thirdNumber As Integer
    Private _fourthNumber As Integer
    Private _fifthNumber As Integer
    Private _sixthNumber As Integer
    Private _sumMatchCount As Integer
    Private _firstValue As Integer
    Private _secondValue As Integer
    Private _thirdValue As Integer
    Private _fourthValue As Integer
    Private _fifthValue As Integer
    Private _sixthValue As Integer
    Private _resultCount As Integer
    Private CheckedCount As Integer
    ''' <summary>
    ''' Forty-nine fields with suffixes 1 to 49, one for each number in the 6/49 pool. Being
    ''' separate fields, anything done per number must name each one, and a suffix mismatch silently
    ''' updates the wrong number.
    ''' </summary>
    Private Number1 As Integer
    Private Number2 As Integer
    Private Number3 As Integer
    Private Number4 As Integer
    Private Number5 As Integer
    Private Number6 As Integer
    Private Number7 As Integer
    Private Number8 As Integer
    Private Number9 As Integer
    Private Number10 As Integer
    Private Number11 As Integer
    Private Number12 As Integer
    Private Number13 As Integer
    Private Number14 As Integer
    Private Number15 As Integer
    Private Number16 As Integer
    Private Number17 As Integer
    Private Number18 As Integer
    Private Number19 As Integer
    Private Number20 As Integer
    Private Number21 As Integer
    Private Number22 As Integer
    Private Number23 As Integer
    Private Number24 As Integer
    Private Number25 As Integer
    Private Number26 As Integer
    Private Number27 As Integer
    Private Number28 As Integer
    Private Number29 As Integer
    Private Number30 As Integer
    Private Number31 As Integer
    Private Number32 As Integer
    Private Number33 As Integer
    Private Number34 As Integer
    Private Number35 As Integer
    Private Number36 As Integer
    Private Number37 As Integer
    Private Number38 As Integer
    Private Number39 As Integer
    Private Number40 As Integer
    Private Number41 As Integer
    Private Number42 As Integer
    Private Number43 As Integer
    Private Number44 As Integer
    Private Number45 As Integer
    Private Number46 As Integer
    Private Number47 As Integer
    Private Number48 As Integer
    Private Number49 As Integer
    ''' <summary>
    ''' Ball1 to Ball6 and HistoryNumber1 to HistoryNumber6 are two independent groups of six.
    ''' Assigning one group never changes the other, and the suffix is the only link between
    ''' matching slots.
    ''' </summary>
    Private Ball1 As Integer
    Private Ball2 As Integer
    Private Ball3 As Integer
    Private Ball4 As Integer
    Private Ball5 As Integer
    Private Ball6 As Integer
    Private AcceptedRowCount As Integer
    Private HistoryNumber1 As Integer
    Private HistoryNumber2 As Integer
    Private HistoryNumber3 As Integer
    Private HistoryNumber4 As Integer
    Private HistoryNumber5 As Integer
    Private HistoryNumber6 As Integer
    Private FilteredCount As Integer
    Private SecondFilteredCount As Integer
    Private RangeHit1 As Integer
    Private RangeHit2 As Integer
    Private RangeHit3 As Integer
    Private RangeHit4 As Integer
    Private RangeHit5 As Integer
    Private RangeHit6 As Integer
    ''' <summary>
    ''' Comparing two unordered groups of six separate fields takes 6 × 6 = 36 comparisons, one for
    ''' each pairing. Slot-by-slot comparison, needing just 6, finds every shared value only when
    ''' both groups are sorted.
    ''' </summary>
    Private _ticketNumber1 As Integer
    Private _ticketNumber2 As Integer
    Private _ticketNumber3 As Integer
    Private _ticketNumber4 As Integer
    Private _ticketNumber5 As Integer
    Private _ticketNumber6 As Integer
    Private _insertedCountA As Integer
    Private _insertedCountB As Integer
    Private _consecutiveMatches As Integer
    Private _keptCount As Integer
    Private _rowNumber1 As Integer
    Private _rowNumber2 As Integer
    Private _rowNumber3 As Integer
    Private _rowNumber4 As Integer
    Private _rowNumber5 As Integer
    Private _rowNumber6 As Integer
    Private _compareNumber1 As Integer
    Private _compareNumber2 As Integer
    Private _compareNumber3 As Integer
    Private _compareNumber4 As Integer
    Private _compareNumber5 As Integer
    Private _compareNumber6 As Integer
    Private _matchThreshold As Integer
    Private _matchedNumberCount As Integer
    ''' <summary>
    ''' Grid and DataTable row indexes start at 0. The field's default of 0 therefore already names
    ''' the first row, and it cannot on its own mark that no row has been chosen.
    ''' </summary>
    Private _rowIndex As Integer
    Private _qualifyingRowCount As Integer
    ''' <summary>
    ''' ItemArray returns a new Object array each time it is read. Changing one element of that
    ''' array leaves the row untouched until the whole array is assigned back to ItemArray.
    ''' </summary>
    Private _firstRow As System.Data.DataRow
    Private _secondRow As System.Data.DataRow
    Private _firstColumnRow As System.Data.DataRow
    Private _secondColumnRow As System.Data.DataRow
    Private _firstFileDrawCount As Integer
    Private _secondFileDrawCount As Integer
    Private _firstFileNumber1 As Integer
    Private _firstFileNumber2 As Integer
    Private _firstFileNumber3 As Integer
    Private _firstFileNumber4 As Integer
    Private _firstFileNumber5 As Integer
    Private _firstFileNumber6 As Integer
    Private _pickedNumber1 As Integer
    Private _pickedNumber2 As Integer
    Private _pickedNumber3 As Integer
    Private _pickedNumber4 As Integer
    Private _pickedNumber5 As Integer
    Private _pickedNumber6 As Integer
    ''' <summary>
    ''' Form-level fields keep their values between calls, so these counters need resetting to zero
    ''' before each recount.
    ''' </summary>
    Private _drawCount1 As Integer
    Private _drawCount2 As Integer
    Private _drawCount3 As Integer
    Private _drawCount4 As Integer
    Private _drawCount5 As Integer
    Private _drawCount6 As Integer
    Private _drawCount7 As Integer
    Private _drawCount8 As Integer
    Private _drawCount9 As Integer
    Private _drawCount10 As Integer
    Private _drawCount11 As Integer
    Private _drawCount12 As Integer
    Private _drawCount13 As Integer
    Private _drawCount14 As Integer
    Private _drawCount15 As Integer
    Private _drawCount16 As Integer
    Private _drawCount17 As Integer
    Private _drawCount18 As Integer
    Private _drawCount19 As Integer
    Private _drawCount20 As Integer
    Private _drawCount21 As Integer
    Private _drawCount22 As Integer
    Private _drawCount23 As Integer
    Private _drawCount24 As Integer
    Private _drawCount25 As Integer
    Private _drawCount26 As Integer
    Private _drawCount27 As Integer
    Private _drawCount28 As Integer
    Private _drawCount29 As Integer
    Private _drawCount30 As Integer
    Private _drawCount31 As Integer
    Private _drawCount32 As Integer
    Private _drawCount33 As Integer
    Private _drawCount34 As Integer
    Private _drawCount35 As Integer
    Private _drawCount36 As Integer
    Private _drawCount37 As Integer
    Private _drawCount38 As Integer
    Private _drawCount39 As Integer
    Private _drawCount40 As Integer
    Private _drawCount41 As Integer
    Private _drawCount42 As Integer
    Private _drawCount43 As Integer
    Private _drawCount44 As Integer
    Private _drawCount45 As Integer
    Private _drawCount46 As Integer
    Private _drawCount47 As Integer
    Private _drawCount48 As Integer
    ''' <summary>
    ''' If each draw counted adds six distinct numbers, the 49 counts sum to six times the number of
    ''' draws. For 100 draws they total 600, so a different total means some number was missed or
    ''' counted twice.
    ''' </summary>
    Private _drawCount49 As Integer
    ''' <summary>
    ''' A Double assigned to an Integer field is rounded to the nearest whole number, with .5 going
    ''' to the even neighbour: 8.5 becomes 8 and 9.5 becomes 10. Integer division with \ truncates
    ''' instead, so 49 \ 6 gives 8.
    ''' </summary>
    Private _expectedGap1 As Integer
    Private _expectedGap2 As Integer
    Private _expectedGap3 As Integer
    Private _expectedGap4 As Integer
    Private _expectedGap5 As Integer
    Private _expectedGap6 As Integer
    Private _expectedGap7 As Integer
    Private _expectedGap8 As Integer
    Private _expectedGap9 As Integer
    Private _expectedGap10 As Integer
    Private _expectedGap11 As Integer
    Private _expectedGap12 As Integer
    Private _expectedGap13 As Integer
    Private _expectedGap14 As Integer
    Private _expectedGap15 As Integer
    Private _expectedGap16 As Integer
    Private _expectedGap17 As Integer
    Private _expectedGap18 As Integer
    Private _expectedGap19 As Integer
    Private _expectedGap20 As Integer
    Private _expectedGap21 As Integer
    Private _expectedGap22 As Integer
    Private _expectedGap23 As Integer
    Private _expectedGap24 As Integer
    Private _expectedGap25 As Integer
    Private _expectedGap26 As Integer
    Private _expectedGap27 As Integer
    Private _expectedGap28 As Integer
    Private _expectedGap29 As Integer
    Private _expectedGap30 As Integer
    Private _expectedGap31 As Integer
    Private _expectedGap32 As Integer
    Private _expectedGap33 As Integer
    Private _expectedGap34 As Integer
    Private _expectedGap35 As Integer
    Private _expectedGap36 As Integer
    Private _expectedGap37 As Integer
    Private _expectedGap38 As Integer
    Private _expectedGap39 As Integer
    Private _expectedGap40 As Integer
    Private _expectedGap41 As Integer
    Private _expectedGap42 As Integer
    Private _expectedGap43 As Integer
    Private _expectedGap44 As Integer
    Private _expectedGap45 As Integer
    Private _expectedGap46 As Integer
    Private _expectedGap47 As Integer
    Private _expectedGap48 As Integer
    ''' <summary>
    ''' An Integer holds at most 2,147,483,647. With integer overflow checks on, as in a default
    ''' Visual Basic project, going past that limit throws OverflowException instead of wrapping
    ''' round.
    ''' </summary>
    Private _expectedGap49 As Integer
    ''' <summary>
    ''' These tallies persist between calls like the draw counts, so a recount must clear all 49 of
    ''' them first.
    ''' </summary>
    Private _hitTally1 As Integer
    Private _hitTally2 As Integer
    Private _hitTally3 As Integer
    Private _hitTally4 As Integer
    Private _hitTally5 As Integer
    Private _hitTally6 As Integer
    Private _hitTally7 As Integer
    Private _hitTally8 As Integer
    Private _hitTally9 As Integer
    Private _hitTally10 As Integer
    Private _hitTally11 As Integer
    Private _hitTally12 As Integer
    Private _hitTally13 As Integer
    Private _hitTally14 As Integer
    Private _hitTally15 As Integer
    Private _hitTally16 As Integer
    Private _hitTally17 As Integer
    Private _hitTally18 As Integer
    Private _hitTally19 As Integer
    Private _hitTally20 As Integer
    Private _hitTally21 As Integer
    Private _hitTally22 As Integer
    Private _hitTally23 As Integer
    Private _hitTally24 As Integer
    Private _hitTally25 As Integer
    Private _hitTally26 As Integer
    Private _hitTally27 As Integer
    Private _hitTally28 As Integer
    Private _hitTally29 As Integer
    Private _hitTally30 As Integer
    Private _hitTally31 As Integer
    Private _hitTally32 As Integer
    Private _hitTally33 As Integer
    Private _hitTally34 As Integer
    Private _hitTally35 As Integer
    Private _hitTally36 As Integer
    Private _hitTally37 As Integer
    Private _hitTally38 As Integer
    Private _hitTally39 As Integer
    Private _hitTally40 As Integer
    Private _hitTally41 As Integer
    Private _hitTally42 As Integer
    Private _hitTally43 As Integer
    Private _hitTally44 As Integer
    Private _hitTally45 As Integer
    Private _hitTally46 As Integer
    Private _hitTally47 As Integer
    Private _hitTally48 As Integer
    Private _hitTally49 As Integer
    ''' <summary>
    ''' Forty-nine fields with suffixes 1 to 49, one per pool number, like the draw counts and
    ''' tallies above. The suffix, not the declaration position, ties a field to its number.
    ''' </summary>
    Private _number1Interval As Integer
    Private _number2Interval As Integer
    Private _number3Interval As Integer
    Private _number4Interval As Integer
    Private _number5Interval As Integer
    Private _number6Interval As Integer
    Private _number7Interval As Integer
    Private _number8Interval As Integer
    Private _number9Interval As Integer
    Private _number10Interval As Integer
    Private _number11Interval As Integer
    Private _number12Interval As Integer
    Private _number13Interval As Integer
    Private _number14Interval As Integer
    Private _number15Interval As Integer
    Private _number16Interval As Integer
    Private _number17Interval As Integer
    Private _number18Interval As Integer
    Private _number19Interval As Integer
    Private _number20Interval As Integer
    Private _number21Interval As Integer
    Private _number22Interval As Integer
    Private _number23Interval As Integer
    Private _number24Interval As Integer
    Private _number25Interval As Integer
    Private _number26Interval As Integer
    Private _number27Interval As Integer
    Private _number28Interval As Integer
    Private _number29Interval As Integer
    Private _number30Interval As Integer
    Private _number31Interval As Integer
    Private _number32Interval As Integer
    Private _number33Interval As Integer
    Private _number34Interval As Integer
    Private _number35Interval As Integer
    Private _number36Interval As Integer
    Private _number37Interval As Integer
    Private _number38Interval As Integer
    Private _number39Interval As Integer
    Private _number40Interval As Integer
    Private _number41Interval As Integer
    Private _number42Interval As Integer
    Private _number43Interval As Integer
    Private _number44Interval As Integer
    Private _number45Interval As Integer
    Private _number46Interval As Integer
    Private _number47Interval As Integer
    Private _number48Interval As Integer
    Private _number49Interval As Integer
    Private _pick1 As Integer
    Private _pick2 As Integer
    Private _pick3 As Integer
    Private _pick4 As Integer
    Private _pick5 As Integer
    Private _pick6 As Integer
    ''' <summary>
    ''' This value sits outside the _pick1 to _pick6 group. Anything that compares across those six
    ''' fields does not see it unless it is named separately.
    ''' </summary>
    Private _bonusPick As Integer
    Private _drawn1 As Integer
    Private _drawn2 As Integer
    Private _drawn3 As Integer
    Private _drawn4 As Integer
    Private _drawn5 As Integer
    Private _drawn6 As Integer
    Private _bonusHit As Integer
    ''' <summary>
    ''' There is a counter for each match level from 2 to 6, and bonus counters only for levels 2 to
    ''' 5. A six-number match has no bonus counter here.
    ''' </summary>
    Private _matchCount As Integer
    Private _match2Count As Integer
    Private _match2BonusCount As Integer
    Private _match3Count As Integer
    Private _match3BonusCount As Integer
    ''' <summary>
    ''' The match level is how many of a line's six numbers also appear among the six drawn. For
    ''' example, picks 3, 8, 15, 22, 30, 41 against a draw of 3, 9, 15, 22, 33, 41 share 3, 15, 22
    ''' and 41, so the level is 4.
    ''' </summary>
    Private _match4Count As Integer
    Private _match4BonusCount As Integer
    Private _match5Count As Integer
    Private _match5BonusCount As Integer
    ''' <summary>
    ''' When the bonus differs from all six drawn numbers, a line matching all six cannot also hold
    ''' it. Each of its picks already equals a drawn number, leaving no pick free to equal the
    ''' bonus.
    ''' </summary>
    Private _match6Count As Integer
End Class
