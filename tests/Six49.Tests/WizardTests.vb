''' <summary>
''' The scan wizard on TabPage2, step by step.
''' </summary>
Public Class WizardTests
    Inherits WizardWalk

    <Fact>
    Public Sub TheModeBoxOpensTheSumStep()
        Assert.Same(_form.TabPage2, _form.MainTabControl.SelectedTab)
        _form.OptionCheck17.Checked = True
        Assert.Equal("-1175631905", _form.Label1.Text)
        _form.ActionButton03.PerformClick()
        Assert.True(_form.GroupBox2.Enabled)
        Assert.False(_form.GroupBox1.Enabled)
    End Sub

    <Fact>
    Public Sub TheSumKeepsTheCombinationsWithThatTotal()
        SumStep("111")
        Assert.Equal({A, B, C, D, E, F}, Rows("SourceTable"))
        Assert.Equal("6-1175632474", _form.Label3.Text)
        Assert.True(_form.ActionButton05.Enabled)
        Assert.Empty(_dialogs.Seen)
    End Sub

    ' Out of range, non-numeric and even totals are refused with their message and default.
    <Fact>
    Public Sub WrongTotalsAreRefused()
        SumStep("281")
        Assert.Equal("149", _form.RichTextBox1.Text)
        _form.RichTextBox1.Text = "abc"
        _form.Button1.PerformClick()
        Assert.Equal("149", _form.RichTextBox1.Text)
        _form.RichTextBox1.Text = "112"
        _form.Button1.PerformClick()
        Assert.Equal("149", _form.RichTextBox1.Text)
        Assert.Equal({"-1175631896", "-1175631896", "-1175632694"}, _dialogs.Seen.Select(Function(s) s.Split(" "c).Last()))
        Assert.Empty(Rows("SourceTable"))
    End Sub

    <Fact>
    Public Sub TickedNumbersAreExcluded()
        SumStep("111")
        _form.ActionButton05.PerformClick()
        _form.CheckBox15.Checked = True      ' ball 5
        _form.CheckBox36.Checked = True      ' ball 46
        _form.ActionButton02.PerformClick()
        Assert.Equal({A, B, C, D, E}, Rows("ResultTable"))
        Assert.Equal("5 RECORDS COMBO FOUND ", _form.CaptionLabel03.Text)
        Assert.False(_form.CheckBox15.Enabled)
    End Sub

    ' More than twenty ticks are refused and every box is cleared.
    <Fact>
    Public Sub MoreThanTwentyExclusionsAreRefused()
        SumStep("111")
        _form.ActionButton05.PerformClick()
        For Each box In {_form.CheckBox1, _form.CheckBox2, _form.CheckBox3, _form.CheckBox4, _form.CheckBox5, _form.CheckBox6, _form.CheckBox7,
                         _form.CheckBox8, _form.CheckBox9, _form.CheckBox10, _form.CheckBox11, _form.CheckBox12, _form.CheckBox13, _form.CheckBox14,
                         _form.CheckBox16, _form.CheckBox17, _form.CheckBox18, _form.CheckBox19, _form.CheckBox20, _form.CheckBox21, _form.CheckBox22}
            box.Checked = True
        Next
        _form.ActionButton02.PerformClick()
        Assert.Single(_dialogs.Seen, Function(s) s.Contains("Please Select #20 or Less"))
        Assert.False(_form.CheckBox22.Checked OrElse _form.CheckBox1.Checked)
        Assert.Empty(Rows("ResultTable"))
    End Sub

    <Fact>
    Public Sub TheFirstNumberKeepsCombinationsStartingWithIt()
        FirstNumberStep("2")
        Assert.Equal({A, C, D, E}, Rows("HistoryTable"))
        Assert.Equal("4-1175633189", _form.CaptionLabel01.Text)
        Assert.True(_form.ActionButton08.Enabled)
    End Sub

    ' A first number out of range, or one that was excluded, is refused.
    <Fact>
    Public Sub WrongFirstNumbersAreRefused()
        FirstNumberStep("20")
        Assert.Equal("0", _form.RichTextBox2.Text)
        _form.RichTextBox2.Text = "5"
        _form.ActionButton01.PerformClick()
        Assert.Equal("", _form.RichTextBox2.Text)
        Assert.Equal({"-1175632442", "-1175632559"}, _dialogs.Seen.Select(Function(s) s.Split(" "c).Last()))
        Assert.Empty(Rows("HistoryTable"))
    End Sub

    ' The range box keeps the draws inside the bands; the other box keeps them all.
    <Fact>
    Public Sub TheRangeStepKeepsTheDrawsInsideTheBands()
        FirstNumberStep("0")
        _form.ActionButton08.PerformClick()
        _form.OptionCheck20.Checked = True
        Assert.Equal({A, B, D, E}, Rows("FilteredTable"))
        Assert.Equal("4 RECORDS COMBO FOUND ", _form.CaptionLabel04.Text)
        _form.OptionCheck20.Checked = False
        _form.OptionCheck19.Checked = True
        Assert.Equal({A, B, C, D, E}, Rows("SecondFilteredTable"))
    End Sub

    ' The consecutive box drops rows with two consecutive numbers; the other box keeps them all.
    <Fact>
    Public Sub TheConsecutiveStepDropsConsecutiveNumbers()
        ConsecutiveStep()
        Assert.Equal({A, B, E}, Rows("_checkedTable"))
        Assert.Equal("3-1175633189", _form.CaptionLabel05.Text)
        _form.OptionCheck22.Checked = False
        _form.OptionCheck21.Checked = True
        Assert.Equal({A, B, D, E}, Rows("_otherCheckedTable"))
    End Sub

    ' The first overlap option drops a row sharing more than two numbers with a kept one; the
    ' third lets up to four through.
    <Fact>
    Public Sub TheOverlapStepThinsTheList()
        OverlapStep()
        Assert.Equal({A, B}, Rows("_matchTable"))
        Assert.Equal("2-1175633189", _form.CaptionLabel06.Text)
        Assert.True(_form.ActionButton15.Enabled)
        _form.EnableCheckBox.Checked = False
        _form.OptionCheck24.Checked = True
        Assert.Equal({A, B, E}, Rows("_matchTable"))
    End Sub

    ' Past winners from NUMBER.TXT are dropped, and the rest is shown in the results grid.
    <Fact>
    Public Sub PastWinnersAreDroppedAndTheResultsShown()
        ShowResults()
        Assert.Equal({A}, Rows("_finalResultTable"))
        Assert.True(_form.DropDown1Item2.Enabled AndAlso _form.DropDown1Item3.Enabled)
        Assert.Equal(1, _form.ResultGrid.Rows.Count)
        Assert.Equal("28", _form.ResultGrid.Rows(0).Cells("-1175622299").FormattedValue)
        Assert.Equal("-11756210261", _form.ResultGrid.Rows(0).HeaderCell.Value)
        Assert.Empty(_dialogs.Seen)
    End Sub

    ' Without NUMBER.TXT every combination is kept, with the message.
    <Fact>
    Public Sub WithoutPastWinnersAllAreKept()
        File.Delete(Path.Combine(Ui.Folder, "NUMBER.TXT"))
        OverlapStep()
        _form.ActionButton15.PerformClick()
        Assert.Equal({A, B}, Rows("_finalResultTable"))
        Assert.Single(_dialogs.Seen, Function(s) s.Contains(Six49.cINSTALLATIONERROR))
    End Sub

    ' Each back arrow reopens the step before it, its choices cleared; File > New starts again.
    <Fact>
    Public Sub TheBackArrowsReturnToTheEarlierStep()
        ConsecutiveStep()
        _form.ActionButton09.PerformClick()
        Assert.True(_form.SectionGroup01.Enabled)
        Assert.False(_form.SectionGroup02.Enabled)
        Assert.False(_form.OptionCheck20.Checked)
        _form.OptionCheck20.Checked = True
        _form.ActionButton07.PerformClick()
        Assert.True(_form.GroupBox3.Enabled)
        Assert.False(_form.SectionGroup01.Enabled)
        _form.ActionButton12.PerformClick()
        Assert.True(_form.GroupBox4.Enabled)
        Assert.False(_form.GroupBox3.Enabled)
        _form.ActionButton06.PerformClick()
        Assert.False(_form.CheckBox15.Checked)
        Assert.True(_form.GroupBox2.Enabled)
        Assert.False(_form.GroupBox4.Enabled)
        _form.ActionButton04.PerformClick()
        Assert.True(_form.GroupBox1.Enabled)
        Assert.False(_form.GroupBox2.Enabled)
        Assert.Equal("", _form.RichTextBox1.Text)
        _form.DropDown1Item1.PerformClick()
        Assert.False(_form.ActionButton03.Enabled)
        Assert.Empty(Rows("SourceTable"))
    End Sub
End Class
