Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel01 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel02 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel03 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel04 As System.Windows.Forms.Label
    Friend WithEvents GetInputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents GetResultLabel05 As System.Windows.Forms.Label
    Friend WithEvents GetInputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents GetSubmitButton As System.Windows.Forms.Button
    Friend WithEvents GetResultLabel06 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel07 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel08 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel09 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel10 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel11 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel12 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel13 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel14 As System.Windows.Forms.Label
    Friend WithEvents GetInputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents GetResultLabel15 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel16 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel17 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel18 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel19 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel20 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel21 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel22 As System.Windows.Forms.Label
    Friend WithEvents GetResultLabel23 As System.Windows.Forms.Label
    Friend WithEvents GetEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GetMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem03 As System.Windows.Forms.ToolStripMenuItem

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If this throws, the remaining steps in this handler do not run, so no data is loaded and
        ' no controls are locked.
        VerifyLicenseFile()
        writeData()
        CreateColumns()
        ' Everything below starts locked, while GetGroupBox1 is left enabled. OnEnableEditClick is
        ' what opens GetGroupBox2.
        GetGroupBox2.Enabled = False
        Me.GetGroupBox3.Enabled = False
        Me.GetGroupBox4.Enabled = False
        Me.SectionGroup01.Enabled = False
        Me.SectionGroup02.Enabled = False
        Me.SectionGroup03.Enabled = False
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
        Me.ExtraButton01.Enabled = False
        Me.ActionButton14.Enabled = False
        Me.ExtraButton02.Enabled = False
        Me.ExtraButton03.Enabled = False
    End Sub

    ''' <summary>
    ''' Binds _table11 before touching any column, because the columns come from the bound table.
    ''' Each column is fetched by name. If a name matches no column, Columns(name) returns Nothing
    ''' and the property set throws NullReferenceException.
    ''' </summary>
    Private Sub ConfigureResultsGrid()
        Me.ResultGrid.DataSource = Me._table11
        With Me.ResultGrid
            ' The same six column keys are used in all three blocks below, so a renamed or added
            ' column has to change in every block.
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
            ' Row headers are numbered by display position in SetRowHeaderNumber. If sorting were
            ' allowed, a header number would not stay with its record.
            .Columns(StringResolver.Lookup(-1175623152)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622946)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175623028)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622299)).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(StringResolver.Lookup(-1175622324)).SortMode = DataGridViewColumnSortMode.NotSortable

            ' Fill makes these six columns share the grid's remaining width.
            .Columns(StringResolver.Lookup(-1175622921)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175623152)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622946)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175623028)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622299)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(StringResolver.Lookup(-1175622324)).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
    End Sub

    ''' <summary>
    ''' Runs on every cell format, so each header is rewritten many times per repaint. Keep it
    ''' cheap. Numbering is 1-based: row index 4 shows the looked-up prefix followed by 5.
    ''' </summary>
    Private Sub SetRowHeaderNumber(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Me.ResultGrid.Rows(e.RowIndex).HeaderCell.Value = (StringResolver.Lookup(-1175621026) & (e.RowIndex + 1).ToString)
    End Sub

    ''' <summary>
    ''' Swaps the groups so that only GetGroupBox2 is usable while editing. Disabling ActionButton03
    ''' stops edit mode being entered twice.
    ''' </summary>
    Private Sub OnEnableEditClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetGroupBox2.Enabled = True
        GetGroupBox1.Enabled = False
        Me.ActionButton03.Enabled = False
        ' Throughout this form, an ActionLabel is red while its ActionButton is enabled and black
        ' while it is disabled. Keep each pair in step.
        Me.ActionLabel03.ForeColor = Color.Black
        Me.GetButton1.Enabled = True
        Me.GetRichTextBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Undoes OnEnableEditClick. It also empties the text box and GetLabel3, so unsaved input is
    ''' lost, and it locks ActionButton04 and ActionButton05 again.
    ''' </summary>
    Private Sub OnCancelEditClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GetRichTextBox1.Text = String.Empty
        GetLabel3.Text = String.Empty
        Me.ActionButton03.Enabled = True
        Me.ActionLabel03.ForeColor = Color.Red
        Me.ActionButton05.Enabled = False
        Me.ActionLabel05.ForeColor = Color.Black
        Me.ActionButton04.Enabled = False
        Me.ActionLabel04.ForeColor = Color.Black
        GetGroupBox2.Enabled = False
        GetGroupBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Leaves the editing stage: GetGroupBox2 is locked, and GetGroupBox4 plus ActionButton02 are
    ''' opened for the selection stage.
    ''' </summary>
    Private Sub OnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GetGroupBox4.Enabled = True
        GetGroupBox2.Enabled = False
        Me.ActionButton04.Enabled = False
        Me.ActionLabel04.ForeColor = Color.Black
        Me.ActionButton05.Enabled = False
        Me.ActionLabel05.ForeColor = Color.Black
        Me.ActionButton02.Enabled = True
        EnableAllChecks()
    End Sub

    ''' <summary>
    ''' Unchecks all 49 number boxes: GetCheckBox1 to GetCheckBox39 plus OptionCheck02 to
    ''' OptionCheck11, giving 19 + 10 + 10 + 10 = 49. A number box added to the form must be added
    ''' here too, or it survives a clear. Each box that was checked raises its CheckedChanged and
    ''' CheckStateChanged handlers as it flips.
    ''' </summary>
    Private Sub OnClearAllClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetCheckBox19.CheckState = CheckState.Unchecked
        GetCheckBox18.CheckState = CheckState.Unchecked
        GetCheckBox17.CheckState = CheckState.Unchecked
        GetCheckBox16.CheckState = CheckState.Unchecked
        GetCheckBox15.CheckState = CheckState.Unchecked
        GetCheckBox14.CheckState = CheckState.Unchecked
        GetCheckBox13.CheckState = CheckState.Unchecked
        GetCheckBox12.CheckState = CheckState.Unchecked
        GetCheckBox11.CheckState = CheckState.Unchecked
        GetCheckBox10.CheckState = CheckState.Unchecked
        GetCheckBox9.CheckState = CheckState.Unchecked
        GetCheckBox8.CheckState = CheckState.Unchecked
        GetCheckBox7.CheckState = CheckState.Unchecked
        GetCheckBox6.CheckState = CheckState.Unchecked

        Me.GetCheckBox5.CheckState = CheckState.Unchecked
        Me.GetCheckBox4.CheckState = CheckState.Unchecked
        Me.GetCheckBox3.CheckState = CheckState.Unchecked
        Me.GetCheckBox2.CheckState = CheckState.Unchecked
        Me.GetCheckBox1.CheckState = CheckState.Unchecked

        GetCheckBox29.CheckState = CheckState.Unchecked
        GetCheckBox28.CheckState = CheckState.Unchecked
        GetCheckBox27.CheckState = CheckState.Unchecked
        GetCheckBox26.CheckState = CheckState.Unchecked
        GetCheckBox25.CheckState = CheckState.Unchecked
        GetCheckBox24.CheckState = CheckState.Unchecked
        GetCheckBox23.CheckState = CheckState.Unchecked
        GetCheckBox22.CheckState = CheckState.Unchecked
        GetCheckBox21.CheckState = CheckState.Unchecked
        GetCheckBox20.CheckState = CheckState.Unchecked
        OptionCheck11.CheckState = CheckState.Unchecked
        OptionCheck09.CheckState = CheckState.Unchecked
        OptionCheck07.CheckState = CheckState.Unchecked
        OptionCheck05.CheckState = CheckState.Unchecked
        OptionCheck03.CheckState = CheckState.Unchecked
        GetCheckBox39.CheckState = CheckState.Unchecked
        GetCheckBox37.CheckState = CheckState.Unchecked
        GetCheckBox35.CheckState = CheckState.Unchecked
        GetCheckBox33.CheckState = CheckState.Unchecked
        GetCheckBox31.CheckState = CheckState.Unchecked
        OptionCheck10.CheckState = CheckState.Unchecked
        OptionCheck08.CheckState = CheckState.Unchecked
        OptionCheck06.CheckState = CheckState.Unchecked
        OptionCheck04.CheckState = CheckState.Unchecked
        OptionCheck02.CheckState = CheckState.Unchecked
        GetCheckBox38.CheckState = CheckState.Unchecked
        GetCheckBox36.CheckState = CheckState.Unchecked
        GetCheckBox34.CheckState = CheckState.Unchecked
        GetCheckBox32.CheckState = CheckState.Unchecked
        GetCheckBox30.CheckState = CheckState.Unchecked

        ' Returns to the editing stage with empty input. This matches the state after
        ' OnEnableEditClick, except that ActionButton04 is enabled here and GetGroupBox1 is left
        ' as it was.
        Me.GetGroupBox4.Enabled = False
        Me.ActionButton06.Enabled = False
        Me.ActionLabel06.ForeColor = Color.Black
        Me.ActionButton13.Enabled = False
        Me.ActionLabel13.ForeColor = Color.Black
        Me.CaptionLabel03.Text = String.Empty
        GetGroupBox2.Enabled = True
        Me.ActionButton04.Enabled = True
        Me.ActionLabel04.ForeColor = Color.Red
        Me.GetRichTextBox1.Text = String.Empty
        GetLabel3.Text = String.Empty
        Me.GetButton1.Enabled = True
        Me.GetRichTextBox1.Enabled = True
    End Sub

End Class
