Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Properties"

    ''' <summary>
    ''' Declared WithEvents so any Handles clause on these controls attaches when the field is
    ''' assigned. Reassigning a field moves those handlers to the new control, and setting it to
    ''' Nothing detaches them. Friend scope lets other code in the same assembly reach the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents OptionCheck01 As CheckBox
    ''' <summary>
    ''' Field order has no effect on the form. Where each control sits and its tab order come from
    ''' its own Location and TabIndex settings. Its drawing order comes from its place in its
    ''' parent's Controls collection.
    ''' </summary>
    Friend WithEvents OptionCheck02 As CheckBox
    Friend WithEvents OptionCheck03 As CheckBox
    Friend WithEvents OptionCheck04 As CheckBox
    Friend WithEvents OptionCheck05 As CheckBox
    Friend WithEvents OptionCheck06 As CheckBox
    Friend WithEvents OptionCheck07 As CheckBox
    Friend WithEvents OptionCheck08 As CheckBox
    Friend WithEvents OptionCheck09 As CheckBox
    Friend WithEvents OptionCheck10 As CheckBox
    Friend WithEvents OptionCheck11 As CheckBox
    Friend WithEvents OptionCheck12 As CheckBox
    Friend WithEvents OptionCheck13 As CheckBox
    Friend WithEvents OptionCheck14 As CheckBox
    Friend WithEvents OptionCheck15 As CheckBox
    Friend WithEvents OptionCheck16 As CheckBox
    Friend WithEvents OptionCheck17 As CheckBox
    Friend WithEvents OptionCheck18 As CheckBox
    ''' <summary>
    ''' A Button raises Click when clicked with the mouse, and also when it has focus and Space or
    ''' Enter is pressed. Any Handles clause on this field runs through that one event.
    ''' </summary>
    Friend WithEvents ActionButton01 As Button
    Friend WithEvents CaptionLabel01 As Label
    ''' <summary>
    ''' A DataGridView can be filled row by row or bound through DataSource. When a DataTable is the
    ''' source, the grid shows that table's DefaultView, so the view's sort and filter decide which
    ''' rows appear and in what order.
    ''' </summary>
    Friend WithEvents ResultGrid As DataGridView
    Friend WithEvents CaptionLabel02 As Label
    Friend WithEvents ActionButton02 As Button
    Friend WithEvents CaptionLabel03 As Label
    ''' <summary>
    ''' A GroupBox is a container. Controls placed in it take their Location relative to the box,
    ''' not the form, and they are hidden or disabled along with it.
    ''' </summary>
    Friend WithEvents SectionGroup01 As GroupBox
    Friend WithEvents CaptionLabel04 As Label
    Friend WithEvents OptionCheck19 As CheckBox
    Friend WithEvents OptionCheck20 As CheckBox
    ''' <summary>
    ''' A ToolTip is a component, not a control, so it never joins the form's Controls collection.
    ''' Its text is set per control through SetToolTip.
    ''' </summary>
    Friend WithEvents HintToolTip As ToolTip
    Friend WithEvents SectionGroup02 As GroupBox
    Friend WithEvents SectionGroup03 As GroupBox
    Friend WithEvents CaptionLabel05 As Label
    ''' <summary>
    ''' A CheckBox's Checked is a Boolean. When ThreeState is set, CheckState can also be
    ''' Indeterminate, and Checked then reports True, so code that reads only Checked cannot tell
    ''' the two states apart.
    ''' </summary>
    Friend WithEvents OptionCheck21 As CheckBox
    Friend WithEvents OptionCheck22 As CheckBox
    Friend WithEvents OptionCheck23 As CheckBox
    Friend WithEvents CaptionLabel06 As Label
    Friend WithEvents ActionButton03 As Button
    Friend WithEvents ActionButton04 As Button
    Friend WithEvents ActionButton05 As Button
    Friend WithEvents ActionButton06 As Button
    Friend WithEvents ActionButton07 As Button
    Friend WithEvents ActionButton08 As Button
    Friend WithEvents ActionButton09 As Button
    Friend WithEvents ActionButton10 As Button
    Friend WithEvents ActionButton11 As Button
    Friend WithEvents ActionButton12 As Button
    Friend WithEvents ActionButton13 As Button
    Friend WithEvents ActionButton14 As Button
    Friend WithEvents OptionCheck24 As CheckBox
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' refers to it. One strip can serve several controls, and its SourceControl property tells
    ''' which one opened it.
    ''' </summary>
    Friend WithEvents ItemContextMenu As ContextMenuStrip
    Friend WithEvents MenuItem01 As ToolStripMenuItem
    Friend WithEvents MenuItem02 As ToolStripMenuItem
    Friend WithEvents ActionButton15 As Button
    ''' <summary>
    ''' A ToolStripDropDownButton is a ToolStripItem, not a Control, so it must be hosted in a
    ''' ToolStrip rather than added to the form directly.
    ''' </summary>
    Friend WithEvents DropDownButton As ToolStripDropDownButton
    ''' <summary>
    ''' Labels never take focus. When UseMnemonic is on, an ampersand in the text marks an access
    ''' key that moves focus to the next control in tab order, so a literal ampersand must be
    ''' doubled.
    ''' </summary>
    Friend WithEvents PageLabel01 As Label
    Friend WithEvents PageLabel02 As Label
    Friend WithEvents PageLabel03 As Label
    Friend WithEvents PageLabel04 As Label
    Friend WithEvents PageLabel05 As Label
    Friend WithEvents PageLabel06 As Label
    Friend WithEvents PageLabel07 As Label
    Friend WithEvents PageLabel08 As Label
    Friend WithEvents PageLabel09 As Label
    Friend WithEvents PageLabel10 As Label
    Friend WithEvents PageLabel11 As Label
    Friend WithEvents PageLabel12 As Label
    Friend WithEvents PageLabel13 As Label
    Friend WithEvents PageLabel14 As Label
    Friend WithEvents PageLabel15 As Label
    Friend WithEvents PageLabel16 As Label
    Friend WithEvents PageLabel17 As Label
    Friend WithEvents PageLabel18 As Label
    Friend WithEvents ColumnLabel1 As Label
    Friend WithEvents ColumnLabel2 As Label
    Friend WithEvents ColumnLabel3 As Label
    Friend WithEvents InfoLabel1 As Label
    Friend WithEvents InfoLabel2 As Label
    Friend WithEvents InfoLabel3 As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents PageButton1 As Button
    Friend WithEvents PageButton2 As Button
    Friend WithEvents PageButton3 As Button
    Friend WithEvents PageButton4 As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents DropDownButton1 As ToolStripDropDownButton
    Friend WithEvents DropDownButton2 As ToolStripDropDownButton
    ''' <summary>
    ''' Each menu item below raises Click when chosen by mouse or keyboard. A handler tied to it by
    ''' a Handles clause runs only while this field holds that item.
    ''' </summary>
    Friend WithEvents DropDown1Item1 As ToolStripMenuItem
    Friend WithEvents DropDown1Item2 As ToolStripMenuItem
    Friend WithEvents DropDown1Item3 As ToolStripMenuItem
    Friend WithEvents DropDown1Item4 As ToolStripMenuItem
    Friend WithEvents DropDown1Item5 As ToolStripMenuItem
    Friend WithEvents DropDown1Item6 As ToolStripMenuItem
    ''' <summary>
    ''' Its Click is handled by ShowResultsPage, which sets MainTabControl.SelectedTab to TabPage3
    ''' and so brings that page to the front.
    ''' </summary>
    Friend WithEvents DropDown2Item1 As ToolStripMenuItem
    Friend WithEvents DropDown2Item2 As ToolStripMenuItem
    Friend WithEvents DropDown3Item1 As ToolStripMenuItem
    Friend WithEvents DropDown3Item2 As ToolStripMenuItem
    Friend WithEvents DropDown3Item3 As ToolStripMenuItem
    Friend WithEvents DropDown3Item4 As ToolStripMenuItem
    Friend WithEvents DropDown3Item5 As ToolStripMenuItem
    Friend WithEvents DropDown3Item6 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line between the items next to it. It cannot be
    ''' selected, so arrow-key movement through the menu passes over it.
    ''' </summary>
    Friend WithEvents Separator1 As ToolStripSeparator
    Friend WithEvents Separator2 As ToolStripSeparator
    Friend WithEvents Separator3 As ToolStripSeparator
    ''' <summary>
    ''' Setting SelectedTab, as ShowResultsPage does, raises the control's Selecting and
    ''' SelectedIndexChanged events when the page actually changes. Handlers on those events
    ''' therefore also run when that menu item is clicked.
    ''' </summary>
    Friend WithEvents MainTabControl As TabControl
    Friend WithEvents MainStatisticsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KenoWinningNumbersStatisticsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExchangeRateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PresetContextMenu As ContextMenuStrip
    ''' <summary>
    ''' These items come in Load and Clear pairs for presets 1 to 8, eight pairs in all, each
    ''' declared as a separate ToolStripMenuItem field with its own Click event.
    ''' </summary>
    Friend WithEvents LoadPreset1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset7ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset7ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadPreset8ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearPreset8ToolStripMenuItem As ToolStripMenuItem
#End Region

End Class
