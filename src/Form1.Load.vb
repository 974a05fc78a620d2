' Partial form class that walks the user through staged sections by switching Enabled on group
' boxes and buttons. Load runs three setup calls, then locks every stage, leaving GroupBox1
' usable. ActionButton03 enters editing in GroupBox2, ActionButton04 cancels back to GroupBox1,
' ActionButton05 saves and moves on to the selection stage in GroupBox4, and ActionButton06 clears
' the 49 number boxes and returns to editing. The handlers share only the Enabled flags and the
' PageLabel colours, so each one assumes the flags the previous stage left behind. ResultGrid is
' bound and styled by ConfigureResultsGrid, and its row headers are numbered while cells are
' formatted.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method in this class attach to these controls' events through a Handles
    ''' clause, and assigning a new instance to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel01 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel02 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel03 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel04 As System.Windows.Forms.Label
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel05 As System.Windows.Forms.Label
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents ResultLabel06 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel07 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel08 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel09 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel10 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel11 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel12 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel13 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel14 As System.Windows.Forms.Label
    Friend WithEvents InputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel15 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel16 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel17 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel18 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel19 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel20 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel21 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel22 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel23 As System.Windows.Forms.Label
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GetMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem03 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The three setup calls run in this order before any control is locked, so if one of them
    ''' throws, none of the lines after it in this handler run.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VerifyLicenseFile()
        SetDataTable()
        CreateColumns()
        ' Everything below starts locked, while GroupBox1 is left enabled. OnEnableEditClick is
        ' what opens GroupBox2.
        GroupBox2.Enabled = False
        Me.GroupBox3.Enabled = False
        Me.GroupBox4.Enabled = False
        Me.SectionGroup01.Enabled = False
        Me.SectionGroup02.Enabled = False
        Me.SectionGroup03.Enabled = False
        ' Of the handlers in this class, only OnCancelEditClick turns ActionButton03 back on, and
        ' ActionButton04, which raises it, is locked here as well.
        Me.ActionButton03.Enabled = False
        Me.ActionButton04.Enabled = False
        Me.ActionButton05.Enabled = False
        Me.ActionButton06.Enabled = False
        Me.ActionButton07.Enabled = False
        Me.ActionButton08.Enabled = False
        Me.ActionButton09.Enabled = False
        Me.ActionButton10.Enabled = False
        Me.ActionButton11.Enabled = False
        Me.ActionButton12.Enabled = False
        Me.ActionButton13.Enabled = False
        Me.ActionButton15.Enabled = False
        Me.ActionButton14.Enabled = False
        ' Only items 2 and 3 of this drop-down are locked, so any other item stays usable from the
        ' start.
        Me.DropDown1Item2.Enabled = False
        Me.DropDown1Item3.Enabled = False
    End Sub

    ''' <summary>
    ''' Binds _finalResultTable before touching any column, because the columns come from the bound table.
    ''' Each column is fetched by name. If a name matches no column, Columns(name) returns Nothing
    ''' and the property set throws NullReferenceException.
    ''' </summary>
    Private Sub ConfigureResultsGrid()
        Me.ResultGrid.DataSource = Me._finalResultTable
        With Me.ResultGrid
            ' The same six column names are used in each of the three passes below, so a column
            ' added to or renamed in the bound table must be changed in every pass.
            .Columns(StringResolver.Lookup(-1175622921)).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(StringResolver.Lookup(-1175623152)).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(StringResolver.Lookup(-1175622946)).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(StringResolver.Lookup(-1175623028)).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(StringResolver.Lookup(-1175622299)).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(StringResolver.Lookup(-1175622324)).DefaultCellStyle.ForeColor = Color.Blue

            ' Use Default Color for column with  all even-number-indexed rows.
            ' Use AlternatingRowsDefaultCellStyle color for column with all odd-number-indexed rows.
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Yellow

            'disable soritng
            .Columns(StringResolver.Lookup(-1175622921)).SortMode = DataGridViewColumnSortMode.NotSortable
            ' With NotSortable set, clicking these headers doesn't reorder the rows, so rows stay
            ' in the order the bound table gives them.
            .Columns(StringResolver.Lookup(-1175623152)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622946)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175623028)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622299)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622324)).SortMode = DataGridViewColumnSortMode.NotSortable

            ' Fill columns share the grid's remaining width in proportion to their FillWeight
            ' values instead of sizing to their contents.
            .Columns(StringResolver.Lookup(-1175622921)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175623152)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622946)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175623028)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622299)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622324)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
    End Sub

    ''' <summary>
    ''' CellFormatting also fires for header cells with RowIndex -1, which the guard skips. Data
    ''' rows get the resolved prefix followed by a 1-based number, so row index 0 shows prefix &amp;
    ''' "1" and index 9 shows prefix &amp; "10". Because the number comes from the current index,
    ''' rows are renumbered when they are next formatted after a row is removed.
    ''' </summary>
    Private Sub SetRowHeaderNumber(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ResultGrid.CellFormatting
        If e.RowIndex >= 0 Then Me.ResultGrid.Rows(e.RowIndex).HeaderCell.Value = (StringResolver.Lookup(-1175621026) & (e.RowIndex + 1).ToString)
    End Sub

    ''' <summary>
    ''' Swaps the groups so that only GroupBox2 is usable while editing. Disabling ActionButton03
    ''' stops edit mode being entered twice.
    ''' </summary>
    Private Sub OnEnableEditClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton03.Click
        ' GroupBox2 is opened before GroupBox1 is locked. After this handler runs, ActionButton04
        ' and ActionButton05 keep whatever state they had, and nothing here enables them.
        GroupBox2.Enabled = True
        GroupBox1.Enabled = False
        Me.ActionButton03.Enabled = False
        ' A PageLabel is red while its matching button is enabled and black while it is disabled.
        ' Here PageLabel13 goes black because ActionButton03 has just been disabled.
        Me.PageLabel13.ForeColor = Color.Black
        Me.Button1.Enabled = True
        Me.RichTextBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Undoes OnEnableEditClick. It also empties the text box and Label3, so unsaved input is
    ''' lost, and it locks ActionButton04 and ActionButton05 again.
    ''' </summary>
    Private Sub OnCancelEditClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton04.Click
        Me.RichTextBox1.Text = String.Empty
        Label3.Text = String.Empty
        ' Re-enabling ActionButton03 and turning PageLabel13 red lets the user start editing
        ' again. OnEnableEditClick reverses both.
        Me.ActionButton03.Enabled = True
        Me.PageLabel13.ForeColor = Color.Red
        Me.ActionButton05.Enabled = False
        Me.PageLabel11.ForeColor = Color.Black
        Me.ActionButton04.Enabled = False
        Me.PageLabel12.ForeColor = Color.Black
        GroupBox2.Enabled = False
        GroupBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Leaves the editing stage: GroupBox2 is locked, and GroupBox4 plus ActionButton02 are
    ''' opened for the selection stage.
    ''' </summary>
    Private Sub OnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton05.Click
        ' GroupBox4 is opened before GroupBox2 is locked. ActionButton06 is not enabled by this
        ' handler.
        Me.GroupBox4.Enabled = True
        GroupBox2.Enabled = False
        Me.ActionButton04.Enabled = False
        Me.PageLabel12.ForeColor = Color.Black
        Me.ActionButton05.Enabled = False
        Me.PageLabel11.ForeColor = Color.Black
        Me.ActionButton02.Enabled = True
        ' EnableAllChecks is called last, so whatever it sets on these controls is not overwritten
        ' by the toggles above.
        EnableAllChecks()
    End Sub

    ''' <summary>
    ''' Unchecks all 49 number boxes: CheckBox1 to CheckBox39 plus OptionCheck02 to
    ''' OptionCheck11, giving 19 + 10 + 10 + 10 = 49. A number box added to the form must be added
    ''' here too, or it survives a clear. Each box that was checked raises its CheckedChanged and
    ''' CheckStateChanged handlers as it flips.
    ''' </summary>
    Private Sub OnClearAllClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton06.Click
        ' Boxes are cleared in the order written, so their change handlers run in that same order.
        ' The first group goes from CheckBox19 down to CheckBox1.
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

        Me.CheckBox5.CheckState = CheckState.Unchecked
        Me.CheckBox4.CheckState = CheckState.Unchecked
        Me.CheckBox3.CheckState = CheckState.Unchecked
        Me.CheckBox2.CheckState = CheckState.Unchecked
        Me.CheckBox1.CheckState = CheckState.Unchecked

        ' CheckBox20 to CheckBox29 are cleared from the highest number down, the same as the first
        ' group.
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
        ' The other twenty are cleared in four runs of five: odd-numbered OptionCheck boxes, the
        ' odd CheckBox31–39, even-numbered OptionCheck boxes, then the even CheckBox30–38. Any
        ' handler that reads the other boxes sees them emptied in this order.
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

        ' Returns to the editing stage with empty input. This matches the state after
        ' OnEnableEditClick, except that ActionButton04 is enabled here and GroupBox1 is left
        ' as it was.
        Me.GroupBox4.Enabled = False
        ' ActionButton06 and ActionButton13 are disabled together, and their PageLabels (10 and
        ' 09) go black to match.
        Me.ActionButton06.Enabled = False
        Me.PageLabel10.ForeColor = Color.Black
        Me.ActionButton13.Enabled = False
        Me.PageLabel09.ForeColor = Color.Black
        ' CaptionLabel03 is emptied here alongside the check boxes, so no text from the earlier
        ' selection is left showing.
        Me.CaptionLabel03.Text = String.Empty
        GroupBox2.Enabled = True
        ' Enabling ActionButton04 and turning PageLabel12 red offer Cancel. OnCancelEditClick then
        ' reopens GroupBox1. ActionButton05 keeps whatever state it had.
        Me.ActionButton04.Enabled = True
        Me.PageLabel12.ForeColor = Color.Red
        Me.RichTextBox1.Text = String.Empty
        Label3.Text = String.Empty
        ' Button1 and RichTextBox1 are enabled again, as in OnEnableEditClick, so input can be
        ' entered right after a clear.
        Me.Button1.Enabled = True
        Me.RichTextBox1.Enabled = True
    End Sub

End Class
