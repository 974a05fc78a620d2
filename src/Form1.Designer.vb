Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OptionCheck12 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck13 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OptionCheck14 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck15 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck16 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck17 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck18 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.DropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DropDown1Item1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown1Item2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown1Item3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown1Item4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown1Item5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown1Item6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DropDown2Item1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown2Item2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainStatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KenoWinningNumbersStatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExchangeRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DropDown3Item1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown3Item2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown3Item3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown3Item4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown3Item5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDown3Item6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CaptionLabel01 = New System.Windows.Forms.Label()
        Me.ActionButton01 = New System.Windows.Forms.Button()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CaptionLabel03 = New System.Windows.Forms.Label()
        Me.ActionButton02 = New System.Windows.Forms.Button()
        Me.CaptionLabel02 = New System.Windows.Forms.Label()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck02 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck04 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck06 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck08 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck03 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck05 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck09 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck07 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.ResultGrid = New System.Windows.Forms.DataGridView()
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SectionGroup01 = New System.Windows.Forms.GroupBox()
        Me.CaptionLabel04 = New System.Windows.Forms.Label()
        Me.OptionCheck19 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck20 = New System.Windows.Forms.CheckBox()
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.ActionButton04 = New System.Windows.Forms.Button()
        Me.ActionButton03 = New System.Windows.Forms.Button()
        Me.ActionButton06 = New System.Windows.Forms.Button()
        Me.ActionButton05 = New System.Windows.Forms.Button()
        Me.ActionButton11 = New System.Windows.Forms.Button()
        Me.ActionButton08 = New System.Windows.Forms.Button()
        Me.ActionButton07 = New System.Windows.Forms.Button()
        Me.ActionButton13 = New System.Windows.Forms.Button()
        Me.ActionButton10 = New System.Windows.Forms.Button()
        Me.ActionButton09 = New System.Windows.Forms.Button()
        Me.ActionButton12 = New System.Windows.Forms.Button()
        Me.ActionButton15 = New System.Windows.Forms.Button()
        Me.SectionGroup02 = New System.Windows.Forms.GroupBox()
        Me.CaptionLabel05 = New System.Windows.Forms.Label()
        Me.OptionCheck21 = New System.Windows.Forms.CheckBox()
        Me.OptionCheck22 = New System.Windows.Forms.CheckBox()
        Me.SectionGroup03 = New System.Windows.Forms.GroupBox()
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionCheck24 = New System.Windows.Forms.CheckBox()
        Me.CaptionLabel06 = New System.Windows.Forms.Label()
        Me.OptionCheck23 = New System.Windows.Forms.CheckBox()
        Me.ActionButton14 = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.PageLabel01 = New System.Windows.Forms.Label()
        Me.PageLabel02 = New System.Windows.Forms.Label()
        Me.PageLabel03 = New System.Windows.Forms.Label()
        Me.PageLabel04 = New System.Windows.Forms.Label()
        Me.PageLabel05 = New System.Windows.Forms.Label()
        Me.PageLabel06 = New System.Windows.Forms.Label()
        Me.PageLabel07 = New System.Windows.Forms.Label()
        Me.PageLabel08 = New System.Windows.Forms.Label()
        Me.PageLabel09 = New System.Windows.Forms.Label()
        Me.PageLabel10 = New System.Windows.Forms.Label()
        Me.PageLabel11 = New System.Windows.Forms.Label()
        Me.PageLabel12 = New System.Windows.Forms.Label()
        Me.PageLabel13 = New System.Windows.Forms.Label()
        Me.PageLabel14 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.PageButton1 = New System.Windows.Forms.Button()
        Me.PageButton2 = New System.Windows.Forms.Button()
        Me.PageButton3 = New System.Windows.Forms.Button()
        Me.PageButton4 = New System.Windows.Forms.Button()
        Me.PageLabel15 = New System.Windows.Forms.Label()
        Me.PageLabel16 = New System.Windows.Forms.Label()
        Me.PageLabel17 = New System.Windows.Forms.Label()
        Me.PageLabel18 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ResultLabel15 = New System.Windows.Forms.Label()
        Me.ResultLabel16 = New System.Windows.Forms.Label()
        Me.ResultLabel17 = New System.Windows.Forms.Label()
        Me.ResultLabel18 = New System.Windows.Forms.Label()
        Me.ResultLabel19 = New System.Windows.Forms.Label()
        Me.ResultLabel20 = New System.Windows.Forms.Label()
        Me.ResultLabel21 = New System.Windows.Forms.Label()
        Me.ResultLabel22 = New System.Windows.Forms.Label()
        Me.ResultLabel23 = New System.Windows.Forms.Label()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.ResultLabel06 = New System.Windows.Forms.Label()
        Me.ResultLabel07 = New System.Windows.Forms.Label()
        Me.ResultLabel08 = New System.Windows.Forms.Label()
        Me.ResultLabel09 = New System.Windows.Forms.Label()
        Me.ResultLabel10 = New System.Windows.Forms.Label()
        Me.ResultLabel11 = New System.Windows.Forms.Label()
        Me.ResultLabel12 = New System.Windows.Forms.Label()
        Me.ResultLabel13 = New System.Windows.Forms.Label()
        Me.ResultLabel14 = New System.Windows.Forms.Label()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.ColumnLabel1 = New System.Windows.Forms.Label()
        Me.ColumnLabel2 = New System.Windows.Forms.Label()
        Me.ColumnLabel3 = New System.Windows.Forms.Label()
        Me.ResultLabel01 = New System.Windows.Forms.Label()
        Me.ResultLabel02 = New System.Windows.Forms.Label()
        Me.ResultLabel03 = New System.Windows.Forms.Label()
        Me.ResultLabel04 = New System.Windows.Forms.Label()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.ResultLabel05 = New System.Windows.Forms.Label()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.InfoLabel1 = New System.Windows.Forms.Label()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.InfoLabel3 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PresetContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.LoadPreset1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPreset8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearPreset8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemContextMenu.SuspendLayout()
        Me.PresetContextMenu.SuspendLayout()
        Me.SectionGroup01.SuspendLayout()
        Me.SectionGroup02.SuspendLayout()
        Me.SectionGroup03.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.OptionCheck12)
        Me.GroupBox1.Controls.Add(Me.OptionCheck13)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.OptionCheck14)
        Me.GroupBox1.Controls.Add(Me.OptionCheck15)
        Me.GroupBox1.Controls.Add(Me.OptionCheck16)
        Me.GroupBox1.Controls.Add(Me.OptionCheck17)
        Me.GroupBox1.Controls.Add(Me.OptionCheck18)
        Me.GroupBox1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox1.Name = StringResolver.Lookup(-1175622158)
        Me.GroupBox1.Size = New System.Drawing.Size(277, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringResolver.Lookup(-1175622174)
        Me.HintToolTip.SetToolTip(Me.GroupBox1, StringResolver.Lookup(-1175622389))
        Me.OptionCheck12.AutoSize = True
        Me.OptionCheck12.Enabled = False
        Me.OptionCheck12.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck12.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck12.Location = New System.Drawing.Point(240, 19)
        Me.OptionCheck12.Name = StringResolver.Lookup(-1175622309)
        Me.OptionCheck12.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck12.TabIndex = 0
        Me.OptionCheck12.TabStop = False
        Me.OptionCheck12.Text = StringResolver.Lookup(-1175622324)
        Me.OptionCheck12.UseVisualStyleBackColor = True
        Me.OptionCheck13.AutoSize = True
        Me.OptionCheck13.Enabled = False
        Me.OptionCheck13.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck13.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck13.Location = New System.Drawing.Point(201, 19)
        Me.OptionCheck13.Name = StringResolver.Lookup(-1175622284)
        Me.OptionCheck13.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck13.TabIndex = 0
        Me.OptionCheck13.TabStop = False
        Me.OptionCheck13.Text = StringResolver.Lookup(-1175622299)
        Me.OptionCheck13.UseVisualStyleBackColor = True
        Me.Label1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(6, 44)
        Me.Label1.Name = StringResolver.Lookup(-1175622291)
        Me.Label1.Size = New System.Drawing.Size(214, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionCheck14.AutoSize = True
        Me.OptionCheck14.Enabled = False
        Me.OptionCheck14.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck14.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck14.Location = New System.Drawing.Point(162, 19)
        Me.OptionCheck14.Name = StringResolver.Lookup(-1175623013)
        Me.OptionCheck14.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck14.TabIndex = 0
        Me.OptionCheck14.TabStop = False
        Me.OptionCheck14.Text = StringResolver.Lookup(-1175623028)
        Me.OptionCheck14.UseVisualStyleBackColor = True
        Me.OptionCheck15.AutoSize = True
        Me.OptionCheck15.Enabled = False
        Me.OptionCheck15.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck15.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck15.Location = New System.Drawing.Point(6, 19)
        Me.OptionCheck15.Name = StringResolver.Lookup(-1175622988)
        Me.OptionCheck15.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck15.TabIndex = 0
        Me.OptionCheck15.TabStop = False
        Me.OptionCheck15.Text = StringResolver.Lookup(-1175623003)
        Me.OptionCheck15.UseVisualStyleBackColor = True
        Me.OptionCheck16.AutoSize = True
        Me.OptionCheck16.Enabled = False
        Me.OptionCheck16.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck16.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck16.Location = New System.Drawing.Point(123, 19)
        Me.OptionCheck16.Name = StringResolver.Lookup(-1175622995)
        Me.OptionCheck16.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck16.TabIndex = 0
        Me.OptionCheck16.TabStop = False
        Me.OptionCheck16.Text = StringResolver.Lookup(-1175622946)
        Me.OptionCheck16.UseVisualStyleBackColor = True
        Me.OptionCheck17.AutoSize = True
        Me.OptionCheck17.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck17.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck17.Location = New System.Drawing.Point(45, 19)
        Me.OptionCheck17.Name = StringResolver.Lookup(-1175622970)
        Me.OptionCheck17.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck17.TabIndex = 0
        Me.OptionCheck17.TabStop = False
        Me.OptionCheck17.Text = StringResolver.Lookup(-1175622921)
        Me.OptionCheck17.UseVisualStyleBackColor = True
        Me.OptionCheck18.AutoSize = True
        Me.OptionCheck18.Enabled = False
        Me.OptionCheck18.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck18.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck18.Location = New System.Drawing.Point(84, 19)
        Me.OptionCheck18.Name = StringResolver.Lookup(-1175622913)
        Me.OptionCheck18.Size = New System.Drawing.Size(33, 17)
        Me.OptionCheck18.TabIndex = 0
        Me.OptionCheck18.TabStop = False
        Me.OptionCheck18.Text = StringResolver.Lookup(-1175623152)
        Me.OptionCheck18.UseVisualStyleBackColor = True
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.RichTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 140)
        Me.GroupBox2.Name = StringResolver.Lookup(-1175623144)
        Me.GroupBox2.Size = New System.Drawing.Size(277, 111)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringResolver.Lookup(-1175623160)
        Me.HintToolTip.SetToolTip(Me.GroupBox2, StringResolver.Lookup(-1175622389))
        Me.RichTextBox1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(197, 19)
        Me.RichTextBox1.MaxLength = 3
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = StringResolver.Lookup(-1175623127)
        Me.RichTextBox1.Size = New System.Drawing.Size(45, 20)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = StringResolver.Lookup(-1175623079)
        Me.Label2.Size = New System.Drawing.Size(185, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = StringResolver.Lookup(-1175623097)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(9, 52)
        Me.Button1.Name = StringResolver.Lookup(-1175622764)
        Me.Button1.Size = New System.Drawing.Size(235, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = StringResolver.Lookup(-1175622782)
        Me.Button1.UseVisualStyleBackColor = True
        Me.Label3.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(6, 82)
        Me.Label3.Name = StringResolver.Lookup(-1175622744)
        Me.Label3.Size = New System.Drawing.Size(189, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightGray
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DropDownButton1, Me.Separator1, Me.DropDownButton2, Me.Separator2, Me.DropDownButton, Me.Separator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = StringResolver.Lookup(-1175622699)
        Me.ToolStrip1.Size = New System.Drawing.Size(1012, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = StringResolver.Lookup(-1175622699)
        Me.DropDownButton1.AutoSize = False
        Me.DropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DropDown1Item1, Me.DropDown1Item2, Me.DropDown1Item3, Me.DropDown1Item4, Me.DropDown1Item5, Me.DropDown1Item6})
        Me.DropDownButton1.Image = CType(resources.GetObject(StringResolver.Lookup(-1175622714)), System.Drawing.Image)
        Me.DropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DropDownButton1.Name = StringResolver.Lookup(-1175622688)
        Me.DropDownButton1.Size = New System.Drawing.Size(120, 22)
        Me.DropDownButton1.Text = StringResolver.Lookup(-1175622892)
        Me.DropDown1Item1.Name = StringResolver.Lookup(-1175622881)
        Me.DropDown1Item1.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item1.Text = StringResolver.Lookup(-1175622854)
        Me.DropDown1Item2.Name = StringResolver.Lookup(-1175622876)
        Me.DropDown1Item2.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item2.Text = StringResolver.Lookup(-1175622848)
        Me.DropDown1Item3.Name = StringResolver.Lookup(-1175622837)
        Me.DropDown1Item3.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item3.Text = StringResolver.Lookup(-1175622808)
        Me.DropDown1Item4.Name = StringResolver.Lookup(-1175623523)
        Me.DropDown1Item4.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item4.Text = StringResolver.Lookup(-1175623519)
        Me.DropDown1Item5.Name = StringResolver.Lookup(-1175623467)
        Me.DropDown1Item5.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item5.Text = StringResolver.Lookup(-1175623431)
        Me.DropDown1Item6.Font = New System.Drawing.Font(StringResolver.Lookup(-1175623442), 9.0!, System.Drawing.FontStyle.Bold)
        Me.DropDown1Item6.ForeColor = System.Drawing.Color.Red
        Me.DropDown1Item6.Name = StringResolver.Lookup(-1175623651)
        Me.DropDown1Item6.Size = New System.Drawing.Size(147, 22)
        Me.DropDown1Item6.Text = StringResolver.Lookup(-1175623623)
        Me.Separator1.Name = StringResolver.Lookup(-1175623644)
        Me.Separator1.Size = New System.Drawing.Size(6, 25)
        Me.DropDownButton2.AutoSize = False
        Me.DropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DropDown2Item1, Me.DropDown2Item2, Me.MainStatisticsToolStripMenuItem, Me.KenoWinningNumbersStatisticsToolStripMenuItem, Me.ExchangeRateToolStripMenuItem})
        Me.DropDownButton2.Image = CType(resources.GetObject(StringResolver.Lookup(-1175623586)), System.Drawing.Image)
        Me.DropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DropDownButton2.Name = StringResolver.Lookup(-1175623557)
        Me.DropDownButton2.Size = New System.Drawing.Size(120, 22)
        Me.DropDownButton2.Text = StringResolver.Lookup(-1175623278)
        Me.DropDown2Item1.Name = StringResolver.Lookup(-1175623296)
        Me.DropDown2Item1.Size = New System.Drawing.Size(190, 22)
        Me.DropDown2Item1.Text = StringResolver.Lookup(-1175623253)
        Me.DropDown2Item2.Name = StringResolver.Lookup(-1175623224)
        Me.DropDown2Item2.Size = New System.Drawing.Size(190, 22)
        Me.DropDown2Item2.Text = StringResolver.Lookup(-1175623186)
        Me.MainStatisticsToolStripMenuItem.Name = "MainStatisticsToolStripMenuItem"
        Me.MainStatisticsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.MainStatisticsToolStripMenuItem.Text = "Main statistics"
        Me.KenoWinningNumbersStatisticsToolStripMenuItem.Name = "KenoWinningNumbersStatisticsToolStripMenuItem"
        Me.KenoWinningNumbersStatisticsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.KenoWinningNumbersStatisticsToolStripMenuItem.Text = "Keno winning numbers statistics"
        Me.ExchangeRateToolStripMenuItem.Name = "ExchangeRateToolStripMenuItem"
        Me.ExchangeRateToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ExchangeRateToolStripMenuItem.Text = "Exchange rate"
        Me.Separator2.Name = StringResolver.Lookup(-1175623417)
        Me.Separator2.Size = New System.Drawing.Size(6, 25)
        Me.DropDownButton.AutoSize = False
        Me.DropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DropDown3Item1, Me.DropDown3Item2, Me.DropDown3Item3, Me.DropDown3Item4, Me.DropDown3Item5, Me.DropDown3Item6})
        Me.DropDownButton.Image = CType(resources.GetObject(StringResolver.Lookup(-1175623391)), System.Drawing.Image)
        Me.DropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DropDownButton.Name = StringResolver.Lookup(-1175623330)
        Me.DropDownButton.Size = New System.Drawing.Size(100, 22)
        Me.DropDownButton.Text = StringResolver.Lookup(-1175623307)
        Me.DropDown3Item1.Name = StringResolver.Lookup(-1175623328)
        Me.DropDown3Item1.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item1.Text = StringResolver.Lookup(-1175623307)
        Me.DropDown3Item2.Name = StringResolver.Lookup(-1175624036)
        Me.DropDown3Item2.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item2.Text = StringResolver.Lookup(-1175624007)
        Me.DropDown3Item3.Name = StringResolver.Lookup(-1175624027)
        Me.DropDown3Item3.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item3.Text = StringResolver.Lookup(-1175623999)
        Me.DropDown3Item4.Name = StringResolver.Lookup(-1175623988)
        Me.DropDown3Item4.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item4.Text = StringResolver.Lookup(-1175623958)
        Me.DropDown3Item5.Name = StringResolver.Lookup(-1175624168)
        Me.DropDown3Item5.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item5.Text = StringResolver.Lookup(-1175624129)
        Me.DropDown3Item6.Name = StringResolver.Lookup(-1175624103)
        Me.DropDown3Item6.Size = New System.Drawing.Size(177, 22)
        Me.DropDown3Item6.Text = StringResolver.Lookup(-1175624070)
        Me.Separator3.Name = StringResolver.Lookup(-1175624084)
        Me.Separator3.Size = New System.Drawing.Size(6, 25)
        Me.GroupBox3.Controls.Add(Me.CaptionLabel01)
        Me.GroupBox3.Controls.Add(Me.ActionButton01)
        Me.GroupBox3.Controls.Add(Me.RichTextBox2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(354, 498)
        Me.GroupBox3.Name = StringResolver.Lookup(-1175623802)
        Me.GroupBox3.Size = New System.Drawing.Size(280, 134)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringResolver.Lookup(-1175623754)
        Me.HintToolTip.SetToolTip(Me.GroupBox3, StringResolver.Lookup(-1175622389))
        Me.CaptionLabel01.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel01.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel01.Location = New System.Drawing.Point(6, 106)
        Me.CaptionLabel01.Name = StringResolver.Lookup(-1175623715)
        Me.CaptionLabel01.Size = New System.Drawing.Size(172, 13)
        Me.CaptionLabel01.TabIndex = 0
        Me.CaptionLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ActionButton01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton01.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton01.ForeColor = System.Drawing.Color.Black
        Me.ActionButton01.Location = New System.Drawing.Point(9, 76)
        Me.ActionButton01.Name = StringResolver.Lookup(-1175623734)
        Me.ActionButton01.Size = New System.Drawing.Size(235, 23)
        Me.ActionButton01.TabIndex = 0
        Me.ActionButton01.TabStop = False
        Me.ActionButton01.Text = StringResolver.Lookup(-1175622782)
        Me.ActionButton01.UseVisualStyleBackColor = True
        Me.RichTextBox2.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(199, 43)
        Me.RichTextBox2.MaxLength = 2
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = StringResolver.Lookup(-1175622506)
        Me.RichTextBox2.Size = New System.Drawing.Size(45, 20)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = ""
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = StringResolver.Lookup(-1175623688)
        Me.Label5.Size = New System.Drawing.Size(183, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = StringResolver.Lookup(-1175623707)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = StringResolver.Lookup(-1175623887)
        Me.Label4.Size = New System.Drawing.Size(268, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = StringResolver.Lookup(-1175623874)
        Me.GroupBox4.Controls.Add(Me.CaptionLabel03)
        Me.GroupBox4.Controls.Add(Me.ActionButton02)
        Me.GroupBox4.Controls.Add(Me.CaptionLabel02)
        Me.GroupBox4.Controls.Add(Me.CheckBox30)
        Me.GroupBox4.Controls.Add(Me.CheckBox31)
        Me.GroupBox4.Controls.Add(Me.CheckBox32)
        Me.GroupBox4.Controls.Add(Me.CheckBox34)
        Me.GroupBox4.Controls.Add(Me.CheckBox36)
        Me.GroupBox4.Controls.Add(Me.CheckBox33)
        Me.GroupBox4.Controls.Add(Me.CheckBox38)
        Me.GroupBox4.Controls.Add(Me.OptionCheck02)
        Me.GroupBox4.Controls.Add(Me.OptionCheck04)
        Me.GroupBox4.Controls.Add(Me.CheckBox35)
        Me.GroupBox4.Controls.Add(Me.OptionCheck06)
        Me.GroupBox4.Controls.Add(Me.OptionCheck08)
        Me.GroupBox4.Controls.Add(Me.OptionCheck10)
        Me.GroupBox4.Controls.Add(Me.CheckBox37)
        Me.GroupBox4.Controls.Add(Me.CheckBox11)
        Me.GroupBox4.Controls.Add(Me.CheckBox12)
        Me.GroupBox4.Controls.Add(Me.CheckBox13)
        Me.GroupBox4.Controls.Add(Me.CheckBox39)
        Me.GroupBox4.Controls.Add(Me.CheckBox14)
        Me.GroupBox4.Controls.Add(Me.CheckBox15)
        Me.GroupBox4.Controls.Add(Me.CheckBox16)
        Me.GroupBox4.Controls.Add(Me.OptionCheck03)
        Me.GroupBox4.Controls.Add(Me.CheckBox17)
        Me.GroupBox4.Controls.Add(Me.CheckBox18)
        Me.GroupBox4.Controls.Add(Me.CheckBox19)
        Me.GroupBox4.Controls.Add(Me.OptionCheck05)
        Me.GroupBox4.Controls.Add(Me.CheckBox9)
        Me.GroupBox4.Controls.Add(Me.OptionCheck09)
        Me.GroupBox4.Controls.Add(Me.CheckBox28)
        Me.GroupBox4.Controls.Add(Me.OptionCheck07)
        Me.GroupBox4.Controls.Add(Me.CheckBox10)
        Me.GroupBox4.Controls.Add(Me.CheckBox29)
        Me.GroupBox4.Controls.Add(Me.OptionCheck11)
        Me.GroupBox4.Controls.Add(Me.CheckBox8)
        Me.GroupBox4.Controls.Add(Me.CheckBox20)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox21)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox22)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox23)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox24)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox25)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox26)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.CheckBox27)
        Me.GroupBox4.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(6, 295)
        Me.GroupBox4.Name = StringResolver.Lookup(-1175623814)
        Me.GroupBox4.Size = New System.Drawing.Size(277, 337)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringResolver.Lookup(-1175623830)
        Me.HintToolTip.SetToolTip(Me.GroupBox4, StringResolver.Lookup(-1175622389))
        Me.CaptionLabel03.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel03.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel03.Location = New System.Drawing.Point(6, 310)
        Me.CaptionLabel03.Name = StringResolver.Lookup(-1175624523)
        Me.CaptionLabel03.Size = New System.Drawing.Size(175, 13)
        Me.CaptionLabel03.TabIndex = 0
        Me.CaptionLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ActionButton02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton02.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton02.ForeColor = System.Drawing.Color.Black
        Me.ActionButton02.Location = New System.Drawing.Point(6, 271)
        Me.ActionButton02.Name = StringResolver.Lookup(-1175624542)
        Me.ActionButton02.Size = New System.Drawing.Size(235, 23)
        Me.ActionButton02.TabIndex = 0
        Me.ActionButton02.TabStop = False
        Me.ActionButton02.Text = StringResolver.Lookup(-1175622782)
        Me.ActionButton02.UseVisualStyleBackColor = True
        Me.CaptionLabel02.AutoSize = True
        Me.CaptionLabel02.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel02.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel02.Location = New System.Drawing.Point(6, 255)
        Me.CaptionLabel02.Name = StringResolver.Lookup(-1175624496)
        Me.CaptionLabel02.Size = New System.Drawing.Size(209, 13)
        Me.CaptionLabel02.TabIndex = 0
        Me.CaptionLabel02.Text = StringResolver.Lookup(-1175624483)
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.ForeColor = System.Drawing.Color.Black
        Me.CheckBox30.Location = New System.Drawing.Point(233, 226)
        Me.CheckBox30.Name = StringResolver.Lookup(-1175624469)
        Me.CheckBox30.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox30.TabIndex = 0
        Me.CheckBox30.TabStop = False
        Me.CheckBox30.Text = StringResolver.Lookup(-1175624676)
        Me.CheckBox30.UseVisualStyleBackColor = True
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.ForeColor = System.Drawing.Color.Black
        Me.CheckBox31.Location = New System.Drawing.Point(176, 226)
        Me.CheckBox31.Name = StringResolver.Lookup(-1175624699)
        Me.CheckBox31.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox31.TabIndex = 0
        Me.CheckBox31.TabStop = False
        Me.CheckBox31.Text = StringResolver.Lookup(-1175624650)
        Me.CheckBox31.UseVisualStyleBackColor = True
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.ForeColor = System.Drawing.Color.Black
        Me.CheckBox32.Location = New System.Drawing.Point(233, 203)
        Me.CheckBox32.Name = StringResolver.Lookup(-1175624641)
        Me.CheckBox32.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox32.TabIndex = 0
        Me.CheckBox32.TabStop = False
        Me.CheckBox32.Text = StringResolver.Lookup(-1175624624)
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.ForeColor = System.Drawing.Color.Black
        Me.CheckBox34.Location = New System.Drawing.Point(233, 180)
        Me.CheckBox34.Name = StringResolver.Lookup(-1175624615)
        Me.CheckBox34.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox34.TabIndex = 0
        Me.CheckBox34.TabStop = False
        Me.CheckBox34.Text = StringResolver.Lookup(-1175624630)
        Me.CheckBox34.UseVisualStyleBackColor = True
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.ForeColor = System.Drawing.Color.Black
        Me.CheckBox36.Location = New System.Drawing.Point(233, 157)
        Me.CheckBox36.Name = StringResolver.Lookup(-1175624589)
        Me.CheckBox36.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox36.TabIndex = 0
        Me.CheckBox36.TabStop = False
        Me.CheckBox36.Text = StringResolver.Lookup(-1175624604)
        Me.CheckBox36.UseVisualStyleBackColor = True
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.ForeColor = System.Drawing.Color.Black
        Me.CheckBox33.Location = New System.Drawing.Point(176, 203)
        Me.CheckBox33.Name = StringResolver.Lookup(-1175624595)
        Me.CheckBox33.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox33.TabIndex = 0
        Me.CheckBox33.TabStop = False
        Me.CheckBox33.Text = StringResolver.Lookup(-1175624290)
        Me.CheckBox33.UseVisualStyleBackColor = True
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.ForeColor = System.Drawing.Color.Black
        Me.CheckBox38.Location = New System.Drawing.Point(233, 134)
        Me.CheckBox38.Name = StringResolver.Lookup(-1175624313)
        Me.CheckBox38.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox38.TabIndex = 0
        Me.CheckBox38.TabStop = False
        Me.CheckBox38.Text = StringResolver.Lookup(-1175624264)
        Me.CheckBox38.UseVisualStyleBackColor = True
        Me.OptionCheck02.AutoSize = True
        Me.OptionCheck02.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck02.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck02.Location = New System.Drawing.Point(233, 111)
        Me.OptionCheck02.Name = StringResolver.Lookup(-1175624287)
        Me.OptionCheck02.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck02.TabIndex = 0
        Me.OptionCheck02.TabStop = False
        Me.OptionCheck02.Text = StringResolver.Lookup(-1175624238)
        Me.OptionCheck02.UseVisualStyleBackColor = True
        Me.OptionCheck04.AutoSize = True
        Me.OptionCheck04.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck04.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck04.Location = New System.Drawing.Point(233, 88)
        Me.OptionCheck04.Name = StringResolver.Lookup(-1175624229)
        Me.OptionCheck04.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck04.TabIndex = 0
        Me.OptionCheck04.TabStop = False
        Me.OptionCheck04.Text = StringResolver.Lookup(-1175624244)
        Me.OptionCheck04.UseVisualStyleBackColor = True
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.ForeColor = System.Drawing.Color.Black
        Me.CheckBox35.Location = New System.Drawing.Point(176, 180)
        Me.CheckBox35.Name = StringResolver.Lookup(-1175624203)
        Me.CheckBox35.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox35.TabIndex = 0
        Me.CheckBox35.TabStop = False
        Me.CheckBox35.Text = StringResolver.Lookup(-1175624218)
        Me.CheckBox35.UseVisualStyleBackColor = True
        Me.OptionCheck06.AutoSize = True
        Me.OptionCheck06.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck06.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck06.Location = New System.Drawing.Point(233, 65)
        Me.OptionCheck06.Name = StringResolver.Lookup(-1175624209)
        Me.OptionCheck06.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck06.TabIndex = 0
        Me.OptionCheck06.TabStop = False
        Me.OptionCheck06.Text = StringResolver.Lookup(-1175624448)
        Me.OptionCheck06.UseVisualStyleBackColor = True
        Me.OptionCheck08.AutoSize = True
        Me.OptionCheck08.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck08.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck08.Location = New System.Drawing.Point(233, 42)
        Me.OptionCheck08.Name = StringResolver.Lookup(-1175624439)
        Me.OptionCheck08.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck08.TabIndex = 0
        Me.OptionCheck08.TabStop = False
        Me.OptionCheck08.Text = StringResolver.Lookup(-1175624390)
        Me.OptionCheck08.UseVisualStyleBackColor = True
        Me.OptionCheck10.AutoSize = True
        Me.OptionCheck10.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck10.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck10.Location = New System.Drawing.Point(233, 19)
        Me.OptionCheck10.Name = StringResolver.Lookup(-1175624413)
        Me.OptionCheck10.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck10.TabIndex = 0
        Me.OptionCheck10.TabStop = False
        Me.OptionCheck10.Text = StringResolver.Lookup(-1175624364)
        Me.OptionCheck10.UseVisualStyleBackColor = True
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.ForeColor = System.Drawing.Color.Black
        Me.CheckBox37.Location = New System.Drawing.Point(176, 157)
        Me.CheckBox37.Name = StringResolver.Lookup(-1175624355)
        Me.CheckBox37.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox37.TabIndex = 0
        Me.CheckBox37.TabStop = False
        Me.CheckBox37.Text = StringResolver.Lookup(-1175624370)
        Me.CheckBox37.UseVisualStyleBackColor = True
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Location = New System.Drawing.Point(6, 226)
        Me.CheckBox11.Name = StringResolver.Lookup(-1175624329)
        Me.CheckBox11.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.TabStop = False
        Me.CheckBox11.Text = StringResolver.Lookup(-1175624345)
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Location = New System.Drawing.Point(6, 203)
        Me.CheckBox12.Name = StringResolver.Lookup(-1175625071)
        Me.CheckBox12.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.TabStop = False
        Me.CheckBox12.Text = StringResolver.Lookup(-1175625087)
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Location = New System.Drawing.Point(6, 180)
        Me.CheckBox13.Name = StringResolver.Lookup(-1175625077)
        Me.CheckBox13.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox13.TabIndex = 0
        Me.CheckBox13.TabStop = False
        Me.CheckBox13.Text = StringResolver.Lookup(-1175625029)
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.ForeColor = System.Drawing.Color.Black
        Me.CheckBox39.Location = New System.Drawing.Point(176, 134)
        Me.CheckBox39.Name = StringResolver.Lookup(-1175625051)
        Me.CheckBox39.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.TabStop = False
        Me.CheckBox39.Text = StringResolver.Lookup(-1175625002)
        Me.CheckBox39.UseVisualStyleBackColor = True
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14.Location = New System.Drawing.Point(6, 157)
        Me.CheckBox14.Name = StringResolver.Lookup(-1175624993)
        Me.CheckBox14.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.TabStop = False
        Me.CheckBox14.Text = StringResolver.Lookup(-1175625009)
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15.Location = New System.Drawing.Point(6, 134)
        Me.CheckBox15.Name = StringResolver.Lookup(-1175624967)
        Me.CheckBox15.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox15.TabIndex = 0
        Me.CheckBox15.TabStop = False
        Me.CheckBox15.Text = StringResolver.Lookup(-1175624983)
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.Black
        Me.CheckBox16.Location = New System.Drawing.Point(6, 111)
        Me.CheckBox16.Name = StringResolver.Lookup(-1175625197)
        Me.CheckBox16.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.TabStop = False
        Me.CheckBox16.Text = StringResolver.Lookup(-1175625213)
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.OptionCheck03.AutoSize = True
        Me.OptionCheck03.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck03.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck03.Location = New System.Drawing.Point(176, 111)
        Me.OptionCheck03.Name = StringResolver.Lookup(-1175625203)
        Me.OptionCheck03.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck03.TabIndex = 0
        Me.OptionCheck03.TabStop = False
        Me.OptionCheck03.Text = StringResolver.Lookup(-1175625154)
        Me.OptionCheck03.UseVisualStyleBackColor = True
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.ForeColor = System.Drawing.Color.Black
        Me.CheckBox17.Location = New System.Drawing.Point(6, 88)
        Me.CheckBox17.Name = StringResolver.Lookup(-1175625177)
        Me.CheckBox17.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox17.TabIndex = 0
        Me.CheckBox17.TabStop = False
        Me.CheckBox17.Text = StringResolver.Lookup(-1175625129)
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.Black
        Me.CheckBox18.Location = New System.Drawing.Point(6, 65)
        Me.CheckBox18.Name = StringResolver.Lookup(-1175625151)
        Me.CheckBox18.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox18.TabIndex = 0
        Me.CheckBox18.TabStop = False
        Me.CheckBox18.Text = StringResolver.Lookup(-1175625103)
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.Black
        Me.CheckBox19.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox19.Name = StringResolver.Lookup(-1175625093)
        Me.CheckBox19.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox19.TabIndex = 0
        Me.CheckBox19.TabStop = False
        Me.CheckBox19.Text = StringResolver.Lookup(-1175625109)
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.OptionCheck05.AutoSize = True
        Me.OptionCheck05.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck05.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck05.Location = New System.Drawing.Point(176, 88)
        Me.OptionCheck05.Name = StringResolver.Lookup(-1175624811)
        Me.OptionCheck05.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck05.TabIndex = 0
        Me.OptionCheck05.TabStop = False
        Me.OptionCheck05.Text = StringResolver.Lookup(-1175624826)
        Me.OptionCheck05.UseVisualStyleBackColor = True
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Location = New System.Drawing.Point(63, 42)
        Me.CheckBox9.Name = StringResolver.Lookup(-1175624817)
        Me.CheckBox9.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox9.TabIndex = 0
        Me.CheckBox9.TabStop = False
        Me.CheckBox9.Text = StringResolver.Lookup(-1175624800)
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.OptionCheck09.AutoSize = True
        Me.OptionCheck09.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck09.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck09.Location = New System.Drawing.Point(176, 42)
        Me.OptionCheck09.Name = StringResolver.Lookup(-1175624791)
        Me.OptionCheck09.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck09.TabIndex = 0
        Me.OptionCheck09.TabStop = False
        Me.OptionCheck09.Text = StringResolver.Lookup(-1175624742)
        Me.OptionCheck09.UseVisualStyleBackColor = True
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.ForeColor = System.Drawing.Color.Black
        Me.CheckBox28.Location = New System.Drawing.Point(119, 42)
        Me.CheckBox28.Name = StringResolver.Lookup(-1175624765)
        Me.CheckBox28.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox28.TabIndex = 0
        Me.CheckBox28.TabStop = False
        Me.CheckBox28.Text = StringResolver.Lookup(-1175624716)
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.OptionCheck07.AutoSize = True
        Me.OptionCheck07.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck07.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck07.Location = New System.Drawing.Point(176, 65)
        Me.OptionCheck07.Name = StringResolver.Lookup(-1175624707)
        Me.OptionCheck07.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck07.TabIndex = 0
        Me.OptionCheck07.TabStop = False
        Me.OptionCheck07.Text = StringResolver.Lookup(-1175624722)
        Me.OptionCheck07.UseVisualStyleBackColor = True
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Location = New System.Drawing.Point(63, 19)
        Me.CheckBox10.Name = StringResolver.Lookup(-1175624937)
        Me.CheckBox10.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.TabStop = False
        Me.CheckBox10.Text = StringResolver.Lookup(-1175624952)
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.ForeColor = System.Drawing.Color.Black
        Me.CheckBox29.Location = New System.Drawing.Point(119, 19)
        Me.CheckBox29.Name = StringResolver.Lookup(-1175624911)
        Me.CheckBox29.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox29.TabIndex = 0
        Me.CheckBox29.TabStop = False
        Me.CheckBox29.Text = StringResolver.Lookup(-1175624926)
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.OptionCheck11.AutoSize = True
        Me.OptionCheck11.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck11.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck11.Location = New System.Drawing.Point(176, 19)
        Me.OptionCheck11.Name = StringResolver.Lookup(-1175624917)
        Me.OptionCheck11.Size = New System.Drawing.Size(38, 17)
        Me.OptionCheck11.TabIndex = 0
        Me.OptionCheck11.TabStop = False
        Me.OptionCheck11.Text = StringResolver.Lookup(-1175624868)
        Me.OptionCheck11.UseVisualStyleBackColor = True
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Location = New System.Drawing.Point(63, 65)
        Me.CheckBox8.Name = StringResolver.Lookup(-1175624891)
        Me.CheckBox8.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox8.TabIndex = 0
        Me.CheckBox8.TabStop = False
        Me.CheckBox8.Text = StringResolver.Lookup(-1175624842)
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.Black
        Me.CheckBox20.Location = New System.Drawing.Point(119, 226)
        Me.CheckBox20.Name = StringResolver.Lookup(-1175624833)
        Me.CheckBox20.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox20.TabIndex = 0
        Me.CheckBox20.TabStop = False
        Me.CheckBox20.Text = StringResolver.Lookup(-1175625584)
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Location = New System.Drawing.Point(63, 88)
        Me.CheckBox7.Name = StringResolver.Lookup(-1175625575)
        Me.CheckBox7.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.TabStop = False
        Me.CheckBox7.Text = StringResolver.Lookup(-1175625590)
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.Color.Black
        Me.CheckBox21.Location = New System.Drawing.Point(119, 203)
        Me.CheckBox21.Name = StringResolver.Lookup(-1175625549)
        Me.CheckBox21.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox21.TabIndex = 0
        Me.CheckBox21.TabStop = False
        Me.CheckBox21.Text = StringResolver.Lookup(-1175625564)
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Location = New System.Drawing.Point(63, 111)
        Me.CheckBox6.Name = StringResolver.Lookup(-1175625555)
        Me.CheckBox6.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.TabStop = False
        Me.CheckBox6.Text = StringResolver.Lookup(-1175625506)
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.Color.Black
        Me.CheckBox22.Location = New System.Drawing.Point(119, 180)
        Me.CheckBox22.Name = StringResolver.Lookup(-1175625529)
        Me.CheckBox22.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox22.TabIndex = 0
        Me.CheckBox22.TabStop = False
        Me.CheckBox22.Text = StringResolver.Lookup(-1175625480)
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Location = New System.Drawing.Point(63, 134)
        Me.CheckBox5.Name = StringResolver.Lookup(-1175625503)
        Me.CheckBox5.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.TabStop = False
        Me.CheckBox5.Text = StringResolver.Lookup(-1175625710)
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.Color.Black
        Me.CheckBox23.Location = New System.Drawing.Point(119, 157)
        Me.CheckBox23.Name = StringResolver.Lookup(-1175625701)
        Me.CheckBox23.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox23.TabIndex = 0
        Me.CheckBox23.TabStop = False
        Me.CheckBox23.Text = StringResolver.Lookup(-1175625716)
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(63, 157)
        Me.CheckBox4.Name = StringResolver.Lookup(-1175625675)
        Me.CheckBox4.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.TabStop = False
        Me.CheckBox4.Text = StringResolver.Lookup(-1175625690)
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.ForeColor = System.Drawing.Color.Black
        Me.CheckBox24.Location = New System.Drawing.Point(119, 134)
        Me.CheckBox24.Name = StringResolver.Lookup(-1175625681)
        Me.CheckBox24.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox24.TabIndex = 0
        Me.CheckBox24.TabStop = False
        Me.CheckBox24.Text = StringResolver.Lookup(-1175625664)
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(63, 180)
        Me.CheckBox3.Name = StringResolver.Lookup(-1175625655)
        Me.CheckBox3.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = StringResolver.Lookup(-1175625606)
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.ForeColor = System.Drawing.Color.Black
        Me.CheckBox25.Location = New System.Drawing.Point(119, 111)
        Me.CheckBox25.Name = StringResolver.Lookup(-1175625629)
        Me.CheckBox25.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox25.TabIndex = 0
        Me.CheckBox25.TabStop = False
        Me.CheckBox25.Text = StringResolver.Lookup(-1175625324)
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(63, 203)
        Me.CheckBox2.Name = StringResolver.Lookup(-1175625315)
        Me.CheckBox2.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = StringResolver.Lookup(-1175625330)
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.ForeColor = System.Drawing.Color.Black
        Me.CheckBox26.Location = New System.Drawing.Point(119, 88)
        Me.CheckBox26.Name = StringResolver.Lookup(-1175625289)
        Me.CheckBox26.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox26.TabIndex = 0
        Me.CheckBox26.TabStop = False
        Me.CheckBox26.Text = StringResolver.Lookup(-1175625304)
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(63, 226)
        Me.CheckBox1.Name = StringResolver.Lookup(-1175625263)
        Me.CheckBox1.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = StringResolver.Lookup(-1175625278)
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.ForeColor = System.Drawing.Color.Black
        Me.CheckBox27.Location = New System.Drawing.Point(119, 65)
        Me.CheckBox27.Name = StringResolver.Lookup(-1175625269)
        Me.CheckBox27.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox27.TabIndex = 0
        Me.CheckBox27.TabStop = False
        Me.CheckBox27.Text = StringResolver.Lookup(-1175625220)
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.ResultGrid.AllowUserToAddRows = False
        Me.ResultGrid.AllowUserToResizeColumns = False
        Me.ResultGrid.AllowUserToResizeRows = False
        Me.ResultGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultGrid.ContextMenuStrip = Me.ItemContextMenu
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResultGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.ResultGrid.Location = New System.Drawing.Point(682, 91)
        Me.ResultGrid.Name = StringResolver.Lookup(-1175625243)
        Me.ResultGrid.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ResultGrid.RowHeadersWidth = 120
        Me.ResultGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ResultGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultGrid.Size = New System.Drawing.Size(312, 337)
        Me.ResultGrid.TabIndex = 0
        Me.ResultGrid.TabStop = False
        Me.ItemContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem01, Me.MenuItem02})
        Me.ItemContextMenu.Name = StringResolver.Lookup(-1175625456)
        Me.ItemContextMenu.Size = New System.Drawing.Size(177, 48)
        Me.MenuItem01.Name = StringResolver.Lookup(-1175625464)
        Me.MenuItem01.Size = New System.Drawing.Size(176, 22)
        Me.MenuItem01.Text = StringResolver.Lookup(-1175625427)
        Me.MenuItem02.Name = StringResolver.Lookup(-1175625405)
        Me.MenuItem02.Size = New System.Drawing.Size(176, 22)
        Me.MenuItem02.Text = StringResolver.Lookup(-1175625365)
        Me.SectionGroup01.Controls.Add(Me.CaptionLabel04)
        Me.SectionGroup01.Controls.Add(Me.OptionCheck19)
        Me.SectionGroup01.Controls.Add(Me.OptionCheck20)
        Me.SectionGroup01.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup01.ForeColor = System.Drawing.Color.Blue
        Me.SectionGroup01.Location = New System.Drawing.Point(354, 340)
        Me.SectionGroup01.Name = StringResolver.Lookup(-1175617916)
        Me.SectionGroup01.Size = New System.Drawing.Size(280, 88)
        Me.SectionGroup01.TabIndex = 0
        Me.SectionGroup01.TabStop = False
        Me.SectionGroup01.Text = StringResolver.Lookup(-1175617868)
        Me.HintToolTip.SetToolTip(Me.SectionGroup01, StringResolver.Lookup(-1175622389))
        Me.CaptionLabel04.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel04.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel04.Location = New System.Drawing.Point(6, 50)
        Me.CaptionLabel04.Name = StringResolver.Lookup(-1175617885)
        Me.CaptionLabel04.Size = New System.Drawing.Size(238, 13)
        Me.CaptionLabel04.TabIndex = 0
        Me.CaptionLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionCheck19.AutoSize = True
        Me.OptionCheck19.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck19.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck19.Location = New System.Drawing.Point(154, 19)
        Me.OptionCheck19.Name = StringResolver.Lookup(-1175617840)
        Me.OptionCheck19.Size = New System.Drawing.Size(94, 17)
        Me.OptionCheck19.TabIndex = 0
        Me.OptionCheck19.TabStop = False
        Me.OptionCheck19.Text = StringResolver.Lookup(-1175617855)
        Me.OptionCheck19.UseVisualStyleBackColor = True
        Me.OptionCheck20.AutoSize = True
        Me.OptionCheck20.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck20.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck20.Location = New System.Drawing.Point(9, 19)
        Me.OptionCheck20.Name = StringResolver.Lookup(-1175617800)
        Me.OptionCheck20.Size = New System.Drawing.Size(79, 17)
        Me.OptionCheck20.TabIndex = 0
        Me.OptionCheck20.TabStop = False
        Me.OptionCheck20.Text = StringResolver.Lookup(-1175617815)
        Me.OptionCheck20.UseVisualStyleBackColor = True
        Me.HintToolTip.AutoPopDelay = 5000
        Me.HintToolTip.InitialDelay = 100
        Me.HintToolTip.IsBalloon = True
        Me.HintToolTip.ReshowDelay = 100
        Me.ActionButton04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton04.BackgroundImage = ImageLookup.ac()
        Me.ActionButton04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton04.Location = New System.Drawing.Point(205, 102)
        Me.ActionButton04.Name = StringResolver.Lookup(-1175618019)
        Me.ActionButton04.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton04.TabIndex = 0
        Me.ActionButton04.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton04, StringResolver.Lookup(-1175618037))
        Me.ActionButton04.UseVisualStyleBackColor = False
        Me.ActionButton03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton03.BackgroundImage = ImageLookup.aoi()
        Me.ActionButton03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton03.Location = New System.Drawing.Point(42, 102)
        Me.ActionButton03.Name = StringResolver.Lookup(-1175618005)
        Me.ActionButton03.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton03.TabIndex = 0
        Me.ActionButton03.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton03, StringResolver.Lookup(-1175617959))
        Me.ActionButton03.UseVisualStyleBackColor = False
        Me.ActionButton06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton06.BackgroundImage = ImageLookup.ac()
        Me.ActionButton06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton06.Location = New System.Drawing.Point(205, 257)
        Me.ActionButton06.Name = StringResolver.Lookup(-1175617922)
        Me.ActionButton06.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton06.TabIndex = 0
        Me.ActionButton06.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton06, StringResolver.Lookup(-1175618037))
        Me.ActionButton06.UseVisualStyleBackColor = False
        Me.ActionButton05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton05.BackgroundImage = ImageLookup.aoi()
        Me.ActionButton05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton05.Location = New System.Drawing.Point(42, 257)
        Me.ActionButton05.Name = StringResolver.Lookup(-1175617940)
        Me.ActionButton05.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton05.TabIndex = 0
        Me.ActionButton05.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton05, StringResolver.Lookup(-1175617959))
        Me.ActionButton05.UseVisualStyleBackColor = False
        Me.ActionButton11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton11.BackgroundImage = ImageLookup.ac()
        Me.ActionButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton11.Location = New System.Drawing.Point(390, 131)
        Me.ActionButton11.Name = StringResolver.Lookup(-1175617638)
        Me.ActionButton11.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton11.TabIndex = 0
        Me.ActionButton11.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton11, StringResolver.Lookup(-1175617959))
        Me.ActionButton11.UseVisualStyleBackColor = False
        Me.ActionButton08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton08.BackgroundImage = ImageLookup.ac()
        Me.ActionButton08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton08.Location = New System.Drawing.Point(390, 447)
        Me.ActionButton08.Name = StringResolver.Lookup(-1175617655)
        Me.ActionButton08.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton08.TabIndex = 0
        Me.ActionButton08.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton08, StringResolver.Lookup(-1175617959))
        Me.ActionButton08.UseVisualStyleBackColor = False
        Me.ActionButton07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton07.BackgroundImage = ImageLookup.aoi()
        Me.ActionButton07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton07.Location = New System.Drawing.Point(556, 447)
        Me.ActionButton07.Name = StringResolver.Lookup(-1175617608)
        Me.ActionButton07.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton07.TabIndex = 0
        Me.ActionButton07.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton07, StringResolver.Lookup(-1175618037))
        Me.ActionButton07.UseVisualStyleBackColor = False
        Me.ActionButton13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton13.BackgroundImage = ImageLookup.ab()
        Me.ActionButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton13.Location = New System.Drawing.Point(301, 514)
        Me.ActionButton13.Name = StringResolver.Lookup(-1175617625)
        Me.ActionButton13.Size = New System.Drawing.Size(36, 31)
        Me.ActionButton13.TabIndex = 0
        Me.ActionButton13.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton13, StringResolver.Lookup(-1175617959))
        Me.ActionButton13.UseVisualStyleBackColor = False
        Me.ActionButton10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton10.BackgroundImage = ImageLookup.ac()
        Me.ActionButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton10.Location = New System.Drawing.Point(390, 289)
        Me.ActionButton10.Name = StringResolver.Lookup(-1175617578)
        Me.ActionButton10.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton10.TabIndex = 0
        Me.ActionButton10.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton10, StringResolver.Lookup(-1175617959))
        Me.ActionButton10.UseVisualStyleBackColor = False
        Me.ActionButton09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton09.BackgroundImage = ImageLookup.aoi()
        Me.ActionButton09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton09.Location = New System.Drawing.Point(556, 289)
        Me.ActionButton09.Name = StringResolver.Lookup(-1175617595)
        Me.ActionButton09.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton09.TabIndex = 0
        Me.ActionButton09.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton09, StringResolver.Lookup(-1175618037))
        Me.ActionButton09.UseVisualStyleBackColor = False
        Me.ActionButton12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton12.BackgroundImage = ImageLookup.aa()
        Me.ActionButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton12.Location = New System.Drawing.Point(301, 584)
        Me.ActionButton12.Name = StringResolver.Lookup(-1175617549)
        Me.ActionButton12.Size = New System.Drawing.Size(36, 32)
        Me.ActionButton12.TabIndex = 0
        Me.ActionButton12.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton12, StringResolver.Lookup(-1175618037))
        Me.ActionButton12.UseVisualStyleBackColor = False
        Me.ActionButton15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton15.BackgroundImage = ImageLookup.ab()
        Me.ActionButton15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ActionButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton15.Location = New System.Drawing.Point(640, 40)
        Me.ActionButton15.Name = StringResolver.Lookup(-1175617566)
        Me.ActionButton15.Size = New System.Drawing.Size(36, 31)
        Me.ActionButton15.TabIndex = 0
        Me.ActionButton15.TabStop = False
        Me.HintToolTip.SetToolTip(Me.ActionButton15, StringResolver.Lookup(-1175617959))
        Me.ActionButton15.UseVisualStyleBackColor = False
        Me.SectionGroup02.Controls.Add(Me.CaptionLabel05)
        Me.SectionGroup02.Controls.Add(Me.OptionCheck21)
        Me.SectionGroup02.Controls.Add(Me.OptionCheck22)
        Me.SectionGroup02.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup02.ForeColor = System.Drawing.Color.Blue
        Me.SectionGroup02.Location = New System.Drawing.Point(354, 182)
        Me.SectionGroup02.Name = StringResolver.Lookup(-1175617775)
        Me.SectionGroup02.Size = New System.Drawing.Size(280, 88)
        Me.SectionGroup02.TabIndex = 0
        Me.SectionGroup02.TabStop = False
        Me.SectionGroup02.Text = StringResolver.Lookup(-1175617791)
        Me.HintToolTip.SetToolTip(Me.SectionGroup02, StringResolver.Lookup(-1175622389))
        Me.CaptionLabel05.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel05.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel05.Location = New System.Drawing.Point(6, 50)
        Me.CaptionLabel05.Name = StringResolver.Lookup(-1175617744)
        Me.CaptionLabel05.Size = New System.Drawing.Size(242, 13)
        Me.CaptionLabel05.TabIndex = 0
        Me.CaptionLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionCheck21.AutoSize = True
        Me.OptionCheck21.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck21.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck21.Location = New System.Drawing.Point(154, 20)
        Me.OptionCheck21.Name = StringResolver.Lookup(-1175617731)
        Me.OptionCheck21.Size = New System.Drawing.Size(94, 17)
        Me.OptionCheck21.TabIndex = 0
        Me.OptionCheck21.TabStop = False
        Me.OptionCheck21.Text = StringResolver.Lookup(-1175617746)
        Me.OptionCheck21.UseVisualStyleBackColor = True
        Me.OptionCheck22.AutoSize = True
        Me.OptionCheck22.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck22.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck22.Location = New System.Drawing.Point(9, 20)
        Me.OptionCheck22.Name = StringResolver.Lookup(-1175617723)
        Me.OptionCheck22.Size = New System.Drawing.Size(79, 17)
        Me.OptionCheck22.TabIndex = 0
        Me.OptionCheck22.TabStop = False
        Me.OptionCheck22.Text = StringResolver.Lookup(-1175617674)
        Me.OptionCheck22.UseVisualStyleBackColor = True
        Me.SectionGroup03.Controls.Add(Me.EnableCheckBox)
        Me.SectionGroup03.Controls.Add(Me.OptionCheck24)
        Me.SectionGroup03.Controls.Add(Me.CaptionLabel06)
        Me.SectionGroup03.Controls.Add(Me.OptionCheck23)
        Me.SectionGroup03.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup03.ForeColor = System.Drawing.Color.Blue
        Me.SectionGroup03.Location = New System.Drawing.Point(354, 24)
        Me.SectionGroup03.Name = StringResolver.Lookup(-1175617686)
        Me.SectionGroup03.Size = New System.Drawing.Size(280, 88)
        Me.SectionGroup03.TabIndex = 0
        Me.SectionGroup03.TabStop = False
        Me.SectionGroup03.Text = StringResolver.Lookup(-1175618406)
        Me.HintToolTip.SetToolTip(Me.SectionGroup03, StringResolver.Lookup(-1175622389))
        Me.EnableCheckBox.AutoSize = True
        Me.EnableCheckBox.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheckBox.ForeColor = System.Drawing.Color.Black
        Me.EnableCheckBox.Location = New System.Drawing.Point(9, 19)
        Me.EnableCheckBox.Name = StringResolver.Lookup(-1175618423)
        Me.EnableCheckBox.Size = New System.Drawing.Size(48, 17)
        Me.EnableCheckBox.TabIndex = 0
        Me.EnableCheckBox.TabStop = False
        Me.EnableCheckBox.Text = StringResolver.Lookup(-1175618374)
        Me.EnableCheckBox.UseVisualStyleBackColor = True
        Me.OptionCheck24.AutoSize = True
        Me.OptionCheck24.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck24.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck24.Location = New System.Drawing.Point(228, 19)
        Me.OptionCheck24.Name = StringResolver.Lookup(-1175618395)
        Me.OptionCheck24.Size = New System.Drawing.Size(46, 17)
        Me.OptionCheck24.TabIndex = 0
        Me.OptionCheck24.TabStop = False
        Me.OptionCheck24.Text = StringResolver.Lookup(-1175618346)
        Me.OptionCheck24.UseVisualStyleBackColor = True
        Me.CaptionLabel06.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel06.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel06.Location = New System.Drawing.Point(3, 50)
        Me.CaptionLabel06.Name = StringResolver.Lookup(-1175618368)
        Me.CaptionLabel06.Size = New System.Drawing.Size(241, 13)
        Me.CaptionLabel06.TabIndex = 0
        Me.CaptionLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionCheck23.AutoSize = True
        Me.OptionCheck23.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck23.ForeColor = System.Drawing.Color.Black
        Me.OptionCheck23.Location = New System.Drawing.Point(115, 19)
        Me.OptionCheck23.Name = StringResolver.Lookup(-1175618355)
        Me.OptionCheck23.Size = New System.Drawing.Size(63, 17)
        Me.OptionCheck23.TabIndex = 0
        Me.OptionCheck23.TabStop = False
        Me.OptionCheck23.Text = StringResolver.Lookup(-1175618306)
        Me.OptionCheck23.UseVisualStyleBackColor = True
        Me.ActionButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton14.Location = New System.Drawing.Point(754, 60)
        Me.ActionButton14.Name = StringResolver.Lookup(-1175618325)
        Me.ActionButton14.Size = New System.Drawing.Size(168, 23)
        Me.ActionButton14.TabIndex = 0
        Me.ActionButton14.TabStop = False
        Me.ActionButton14.Text = StringResolver.Lookup(-1175618534)
        Me.ActionButton14.UseVisualStyleBackColor = True
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(682, 22)
        Me.TitleLabel.Name = StringResolver.Lookup(-1175618508)
        Me.TitleLabel.Size = New System.Drawing.Size(305, 15)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = StringResolver.Lookup(-1175618526)
        Me.MainTabControl.Controls.Add(Me.TabPage1)
        Me.MainTabControl.Controls.Add(Me.TabPage2)
        Me.MainTabControl.Controls.Add(Me.TabPage3)
        Me.MainTabControl.Controls.Add(Me.TabPage4)
        Me.MainTabControl.Controls.Add(Me.TabPage5)
        Me.MainTabControl.Controls.Add(Me.TabPage6)
        Me.MainTabControl.Controls.Add(Me.TabPage7)
        Me.MainTabControl.Controls.Add(Me.TabPage8)
        Me.MainTabControl.Controls.Add(Me.TabPage9)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.MainTabControl.Name = StringResolver.Lookup(-1175618443)
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(1012, 668)
        Me.MainTabControl.TabIndex = 0
        Me.MainTabControl.TabStop = False
        Me.TabPage1.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = StringResolver.Lookup(-1175618457)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringResolver.Lookup(-1175618457)
        Me.TabPage2.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.RichTextBox3)
        Me.TabPage2.Controls.Add(Me.PageLabel01)
        Me.TabPage2.Controls.Add(Me.PageLabel02)
        Me.TabPage2.Controls.Add(Me.PageLabel03)
        Me.TabPage2.Controls.Add(Me.PageLabel04)
        Me.TabPage2.Controls.Add(Me.PageLabel05)
        Me.TabPage2.Controls.Add(Me.PageLabel06)
        Me.TabPage2.Controls.Add(Me.PageLabel07)
        Me.TabPage2.Controls.Add(Me.PageLabel08)
        Me.TabPage2.Controls.Add(Me.PageLabel09)
        Me.TabPage2.Controls.Add(Me.PageLabel10)
        Me.TabPage2.Controls.Add(Me.PageLabel11)
        Me.TabPage2.Controls.Add(Me.PageLabel12)
        Me.TabPage2.Controls.Add(Me.PageLabel13)
        Me.TabPage2.Controls.Add(Me.PageLabel14)
        Me.TabPage2.Controls.Add(Me.ResultGrid)
        Me.TabPage2.Controls.Add(Me.TitleLabel)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.SectionGroup03)
        Me.TabPage2.Controls.Add(Me.ActionButton14)
        Me.TabPage2.Controls.Add(Me.SectionGroup02)
        Me.TabPage2.Controls.Add(Me.SectionGroup01)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.ActionButton04)
        Me.TabPage2.Controls.Add(Me.ActionButton03)
        Me.TabPage2.Controls.Add(Me.ActionButton06)
        Me.TabPage2.Controls.Add(Me.ActionButton05)
        Me.TabPage2.Controls.Add(Me.ActionButton11)
        Me.TabPage2.Controls.Add(Me.ActionButton08)
        Me.TabPage2.Controls.Add(Me.ActionButton07)
        Me.TabPage2.Controls.Add(Me.ActionButton13)
        Me.TabPage2.Controls.Add(Me.ActionButton10)
        Me.TabPage2.Controls.Add(Me.ActionButton09)
        Me.TabPage2.Controls.Add(Me.ActionButton12)
        Me.TabPage2.Controls.Add(Me.ActionButton15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = StringResolver.Lookup(-1175618154)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = StringResolver.Lookup(-1175618154)
        Me.RichTextBox3.ForeColor = System.Drawing.Color.Red
        Me.RichTextBox3.Location = New System.Drawing.Point(682, 447)
        Me.RichTextBox3.Name = StringResolver.Lookup(-1175618171)
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(312, 185)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.TabStop = False
        Me.RichTextBox3.Text = ""
        Me.PageLabel01.AutoSize = True
        Me.PageLabel01.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel01.ForeColor = System.Drawing.Color.Blue
        Me.PageLabel01.Location = New System.Drawing.Point(682, 40)
        Me.PageLabel01.Name = StringResolver.Lookup(-1175618120)
        Me.PageLabel01.Size = New System.Drawing.Size(269, 15)
        Me.PageLabel01.TabIndex = 0
        Me.PageLabel01.Text = StringResolver.Lookup(-1175618138)
        Me.PageLabel02.AutoSize = True
        Me.PageLabel02.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel02.Location = New System.Drawing.Point(640, 24)
        Me.PageLabel02.Name = StringResolver.Lookup(-1175618059)
        Me.PageLabel02.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel02.TabIndex = 0
        Me.PageLabel02.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel03.AutoSize = True
        Me.PageLabel03.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel03.Location = New System.Drawing.Point(351, 141)
        Me.PageLabel03.Name = StringResolver.Lookup(-1175618066)
        Me.PageLabel03.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel03.TabIndex = 0
        Me.PageLabel03.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel04.AutoSize = True
        Me.PageLabel04.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel04.Location = New System.Drawing.Point(598, 299)
        Me.PageLabel04.Name = StringResolver.Lookup(-1175618276)
        Me.PageLabel04.Size = New System.Drawing.Size(36, 13)
        Me.PageLabel04.TabIndex = 0
        Me.PageLabel04.Text = StringResolver.Lookup(-1175618294)
        Me.PageLabel05.AutoSize = True
        Me.PageLabel05.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel05.Location = New System.Drawing.Point(351, 299)
        Me.PageLabel05.Name = StringResolver.Lookup(-1175618251)
        Me.PageLabel05.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel05.TabIndex = 0
        Me.PageLabel05.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel06.AutoSize = True
        Me.PageLabel06.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel06.Location = New System.Drawing.Point(598, 457)
        Me.PageLabel06.Name = StringResolver.Lookup(-1175618269)
        Me.PageLabel06.Size = New System.Drawing.Size(36, 13)
        Me.PageLabel06.TabIndex = 0
        Me.PageLabel06.Text = StringResolver.Lookup(-1175618294)
        Me.PageLabel07.AutoSize = True
        Me.PageLabel07.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel07.Location = New System.Drawing.Point(351, 457)
        Me.PageLabel07.Name = StringResolver.Lookup(-1175618223)
        Me.PageLabel07.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel07.TabIndex = 0
        Me.PageLabel07.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel08.AutoSize = True
        Me.PageLabel08.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel08.Location = New System.Drawing.Point(301, 619)
        Me.PageLabel08.Name = StringResolver.Lookup(-1175618209)
        Me.PageLabel08.Size = New System.Drawing.Size(36, 13)
        Me.PageLabel08.TabIndex = 0
        Me.PageLabel08.Text = StringResolver.Lookup(-1175618294)
        Me.PageLabel09.AutoSize = True
        Me.PageLabel09.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel09.Location = New System.Drawing.Point(301, 498)
        Me.PageLabel09.Name = StringResolver.Lookup(-1175618227)
        Me.PageLabel09.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel09.TabIndex = 0
        Me.PageLabel09.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel10.AutoSize = True
        Me.PageLabel10.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel10.Location = New System.Drawing.Point(247, 267)
        Me.PageLabel10.Name = StringResolver.Lookup(-1175618181)
        Me.PageLabel10.Size = New System.Drawing.Size(36, 13)
        Me.PageLabel10.TabIndex = 0
        Me.PageLabel10.Text = StringResolver.Lookup(-1175618294)
        Me.PageLabel11.AutoSize = True
        Me.PageLabel11.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel11.Location = New System.Drawing.Point(3, 267)
        Me.PageLabel11.Name = StringResolver.Lookup(-1175618199)
        Me.PageLabel11.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel11.TabIndex = 0
        Me.PageLabel11.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel12.AutoSize = True
        Me.PageLabel12.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel12.Location = New System.Drawing.Point(247, 112)
        Me.PageLabel12.Name = StringResolver.Lookup(-1175618921)
        Me.PageLabel12.Size = New System.Drawing.Size(36, 13)
        Me.PageLabel12.TabIndex = 0
        Me.PageLabel12.Text = StringResolver.Lookup(-1175618294)
        Me.PageLabel13.AutoSize = True
        Me.PageLabel13.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel13.Location = New System.Drawing.Point(3, 112)
        Me.PageLabel13.Name = StringResolver.Lookup(-1175618939)
        Me.PageLabel13.Size = New System.Drawing.Size(33, 13)
        Me.PageLabel13.TabIndex = 0
        Me.PageLabel13.Text = StringResolver.Lookup(-1175618077)
        Me.PageLabel14.AutoSize = True
        Me.PageLabel14.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel14.ForeColor = System.Drawing.Color.Red
        Me.PageLabel14.Location = New System.Drawing.Point(98, 7)
        Me.PageLabel14.Name = StringResolver.Lookup(-1175618893)
        Me.PageLabel14.Size = New System.Drawing.Size(71, 13)
        Me.PageLabel14.TabIndex = 0
        Me.PageLabel14.Text = StringResolver.Lookup(-1175618911)
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.RichTextBox4)
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Controls.Add(Me.PageButton1)
        Me.TabPage3.Controls.Add(Me.PageButton2)
        Me.TabPage3.Controls.Add(Me.PageButton3)
        Me.TabPage3.Controls.Add(Me.PageButton4)
        Me.TabPage3.Controls.Add(Me.PageLabel15)
        Me.TabPage3.Controls.Add(Me.PageLabel16)
        Me.TabPage3.Controls.Add(Me.PageLabel17)
        Me.TabPage3.Controls.Add(Me.PageLabel18)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = StringResolver.Lookup(-1175618860)
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = StringResolver.Lookup(-1175618860)
        Me.RichTextBox4.DetectUrls = False
        Me.RichTextBox4.Location = New System.Drawing.Point(10, 221)
        Me.RichTextBox4.Name = StringResolver.Lookup(-1175618877)
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.ShortcutsEnabled = False
        Me.RichTextBox4.Size = New System.Drawing.Size(480, 389)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.TabStop = False
        Me.RichTextBox4.Text = resources.GetString(StringResolver.Lookup(-1175618826))
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(529, 27)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = StringResolver.Lookup(-1175618834)
        Me.DataGridView3.RowHeadersWidth = 120
        Me.DataGridView3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView3.Size = New System.Drawing.Size(426, 583)
        Me.DataGridView3.TabIndex = 0
        Me.DataGridView3.TabStop = False
        Me.PageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageButton1.Location = New System.Drawing.Point(253, 164)
        Me.PageButton1.Name = StringResolver.Lookup(-1175619047)
        Me.PageButton1.Size = New System.Drawing.Size(150, 23)
        Me.PageButton1.TabIndex = 0
        Me.PageButton1.TabStop = False
        Me.PageButton1.Text = StringResolver.Lookup(-1175619021)
        Me.PageButton1.UseVisualStyleBackColor = True
        Me.PageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageButton2.Location = New System.Drawing.Point(10, 164)
        Me.PageButton2.Name = StringResolver.Lookup(-1175619032)
        Me.PageButton2.Size = New System.Drawing.Size(150, 23)
        Me.PageButton2.TabIndex = 0
        Me.PageButton2.TabStop = False
        Me.PageButton2.Text = StringResolver.Lookup(-1175619006)
        Me.PageButton2.UseVisualStyleBackColor = True
        Me.PageButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageButton3.Location = New System.Drawing.Point(253, 120)
        Me.PageButton3.Name = StringResolver.Lookup(-1175618953)
        Me.PageButton3.Size = New System.Drawing.Size(150, 23)
        Me.PageButton3.TabIndex = 0
        Me.PageButton3.TabStop = False
        Me.PageButton3.Text = StringResolver.Lookup(-1175618962)
        Me.PageButton3.UseVisualStyleBackColor = True
        Me.PageButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageButton4.Location = New System.Drawing.Point(10, 120)
        Me.PageButton4.Name = StringResolver.Lookup(-1175618688)
        Me.PageButton4.Size = New System.Drawing.Size(150, 23)
        Me.PageButton4.TabIndex = 0
        Me.PageButton4.TabStop = False
        Me.PageButton4.Text = StringResolver.Lookup(-1175618632)
        Me.PageButton4.UseVisualStyleBackColor = True
        Me.PageLabel15.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel15.ForeColor = System.Drawing.Color.Red
        Me.PageLabel15.Location = New System.Drawing.Point(223, 67)
        Me.PageLabel15.Name = StringResolver.Lookup(-1175618645)
        Me.PageLabel15.Size = New System.Drawing.Size(267, 23)
        Me.PageLabel15.TabIndex = 0
        Me.PageLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PageLabel16.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel16.ForeColor = System.Drawing.Color.Red
        Me.PageLabel16.Location = New System.Drawing.Point(223, 27)
        Me.PageLabel16.Name = StringResolver.Lookup(-1175618599)
        Me.PageLabel16.Size = New System.Drawing.Size(300, 23)
        Me.PageLabel16.TabIndex = 0
        Me.PageLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PageLabel17.AutoSize = True
        Me.PageLabel17.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel17.Location = New System.Drawing.Point(7, 71)
        Me.PageLabel17.Name = StringResolver.Lookup(-1175618617)
        Me.PageLabel17.Size = New System.Drawing.Size(210, 16)
        Me.PageLabel17.TabIndex = 0
        Me.PageLabel17.Text = StringResolver.Lookup(-1175618571)
        Me.PageLabel18.AutoSize = True
        Me.PageLabel18.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLabel18.Location = New System.Drawing.Point(7, 31)
        Me.PageLabel18.Name = StringResolver.Lookup(-1175618790)
        Me.PageLabel18.Size = New System.Drawing.Size(177, 16)
        Me.PageLabel18.TabIndex = 0
        Me.PageLabel18.Text = StringResolver.Lookup(-1175618808)
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.Chart2)
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Controls.Add(Me.Chart1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = StringResolver.Lookup(-1175618774)
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = StringResolver.Lookup(-1175618774)
        ChartArea1.Name = StringResolver.Lookup(-1175618727)
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Legend1.Name = StringResolver.Lookup(-1175618742)
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(6, 322)
        Me.Chart2.Name = StringResolver.Lookup(-1175618696)
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series1.ChartArea = StringResolver.Lookup(-1175618727)
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = StringResolver.Lookup(-1175618742)
        Series1.Name = StringResolver.Lookup(-1175618715)
        Series2.ChartArea = StringResolver.Lookup(-1175618727)
        Series2.Legend = StringResolver.Lookup(-1175618742)
        Series2.Name = StringResolver.Lookup(-1175619437)
        Series2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Size = New System.Drawing.Size(988, 310)
        Me.Chart2.TabIndex = 2
        Me.Chart2.TabStop = False
        Me.Chart2.Text = StringResolver.Lookup(-1175618696)
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(242, 384)
        Me.DataGridView2.Name = StringResolver.Lookup(-1175619455)
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 0
        Me.DataGridView2.TabStop = False
        ChartArea2.Name = StringResolver.Lookup(-1175618727)
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Legend2.Name = StringResolver.Lookup(-1175618742)
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(6, 6)
        Me.Chart1.Name = StringResolver.Lookup(-1175619444)
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series3.ChartArea = StringResolver.Lookup(-1175618727)
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Legend = StringResolver.Lookup(-1175618742)
        Series3.Name = StringResolver.Lookup(-1175618715)
        Series4.ChartArea = StringResolver.Lookup(-1175618727)
        Series4.Legend = StringResolver.Lookup(-1175618742)
        Series4.Name = StringResolver.Lookup(-1175619437)
        Series4.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(988, 310)
        Me.Chart1.TabIndex = 0
        Me.Chart1.TabStop = False
        Me.Chart1.Text = StringResolver.Lookup(-1175619444)
        Me.TabPage5.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.ResultLabel15)
        Me.TabPage5.Controls.Add(Me.ResultLabel16)
        Me.TabPage5.Controls.Add(Me.ResultLabel17)
        Me.TabPage5.Controls.Add(Me.ResultLabel18)
        Me.TabPage5.Controls.Add(Me.ResultLabel19)
        Me.TabPage5.Controls.Add(Me.ResultLabel20)
        Me.TabPage5.Controls.Add(Me.ResultLabel21)
        Me.TabPage5.Controls.Add(Me.ResultLabel22)
        Me.TabPage5.Controls.Add(Me.ResultLabel23)
        Me.TabPage5.Controls.Add(Me.InputBox08)
        Me.TabPage5.Controls.Add(Me.InputBox09)
        Me.TabPage5.Controls.Add(Me.InputBox10)
        Me.TabPage5.Controls.Add(Me.InputBox11)
        Me.TabPage5.Controls.Add(Me.InputBox12)
        Me.TabPage5.Controls.Add(Me.InputBox13)
        Me.TabPage5.Controls.Add(Me.InputBox14)
        Me.TabPage5.Controls.Add(Me.InputBox15)
        Me.TabPage5.Controls.Add(Me.InputBox16)
        Me.TabPage5.Controls.Add(Me.ResultLabel06)
        Me.TabPage5.Controls.Add(Me.ResultLabel07)
        Me.TabPage5.Controls.Add(Me.ResultLabel08)
        Me.TabPage5.Controls.Add(Me.ResultLabel09)
        Me.TabPage5.Controls.Add(Me.ResultLabel10)
        Me.TabPage5.Controls.Add(Me.ResultLabel11)
        Me.TabPage5.Controls.Add(Me.ResultLabel12)
        Me.TabPage5.Controls.Add(Me.ResultLabel13)
        Me.TabPage5.Controls.Add(Me.ResultLabel14)
        Me.TabPage5.Controls.Add(Me.SubmitButton)
        Me.TabPage5.Controls.Add(Me.ColumnLabel1)
        Me.TabPage5.Controls.Add(Me.ColumnLabel2)
        Me.TabPage5.Controls.Add(Me.ColumnLabel3)
        Me.TabPage5.Controls.Add(Me.ResultLabel01)
        Me.TabPage5.Controls.Add(Me.ResultLabel02)
        Me.TabPage5.Controls.Add(Me.ResultLabel03)
        Me.TabPage5.Controls.Add(Me.ResultLabel04)
        Me.TabPage5.Controls.Add(Me.InputBox01)
        Me.TabPage5.Controls.Add(Me.ResultLabel05)
        Me.TabPage5.Controls.Add(Me.InputBox02)
        Me.TabPage5.Controls.Add(Me.InputBox03)
        Me.TabPage5.Controls.Add(Me.InputBox04)
        Me.TabPage5.Controls.Add(Me.InputBox05)
        Me.TabPage5.Controls.Add(Me.InputBox06)
        Me.TabPage5.Controls.Add(Me.InputBox07)
        Me.TabPage5.Controls.Add(Me.LinkLabel1)
        Me.TabPage5.Controls.Add(Me.InfoLabel1)
        Me.TabPage5.Controls.Add(Me.InfoLabel2)
        Me.TabPage5.Controls.Add(Me.InfoLabel3)
        Me.TabPage5.Controls.Add(Me.DataGridView4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = StringResolver.Lookup(-1175619399)
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = StringResolver.Lookup(-1175619399)
        Me.ResultLabel15.AutoSize = True
        Me.ResultLabel15.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel15.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel15.Location = New System.Drawing.Point(889, 430)
        Me.ResultLabel15.Name = StringResolver.Lookup(-1175619416)
        Me.ResultLabel15.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel15.TabIndex = 0
        Me.ResultLabel15.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel16.AutoSize = True
        Me.ResultLabel16.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel16.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel16.Location = New System.Drawing.Point(889, 395)
        Me.ResultLabel16.Name = StringResolver.Lookup(-1175619383)
        Me.ResultLabel16.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel16.TabIndex = 0
        Me.ResultLabel16.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel17.AutoSize = True
        Me.ResultLabel17.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel17.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel17.Location = New System.Drawing.Point(889, 360)
        Me.ResultLabel17.Name = StringResolver.Lookup(-1175619337)
        Me.ResultLabel17.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel17.TabIndex = 0
        Me.ResultLabel17.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel18.AutoSize = True
        Me.ResultLabel18.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel18.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel18.Location = New System.Drawing.Point(889, 325)
        Me.ResultLabel18.Name = StringResolver.Lookup(-1175619355)
        Me.ResultLabel18.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel18.TabIndex = 0
        Me.ResultLabel18.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel19.AutoSize = True
        Me.ResultLabel19.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel19.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel19.Location = New System.Drawing.Point(889, 290)
        Me.ResultLabel19.Name = StringResolver.Lookup(-1175619565)
        Me.ResultLabel19.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel19.TabIndex = 0
        Me.ResultLabel19.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel20.AutoSize = True
        Me.ResultLabel20.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel20.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel20.Location = New System.Drawing.Point(889, 255)
        Me.ResultLabel20.Name = StringResolver.Lookup(-1175619583)
        Me.ResultLabel20.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel20.TabIndex = 0
        Me.ResultLabel20.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel21.AutoSize = True
        Me.ResultLabel21.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel21.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel21.Location = New System.Drawing.Point(889, 220)
        Me.ResultLabel21.Name = StringResolver.Lookup(-1175619569)
        Me.ResultLabel21.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel21.TabIndex = 0
        Me.ResultLabel21.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel22.AutoSize = True
        Me.ResultLabel22.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel22.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel22.Location = New System.Drawing.Point(889, 185)
        Me.ResultLabel22.Name = StringResolver.Lookup(-1175619523)
        Me.ResultLabel22.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel22.TabIndex = 0
        Me.ResultLabel22.Text = StringResolver.Lookup(-1175619370)
        Me.ResultLabel23.AutoSize = True
        Me.ResultLabel23.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel23.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel23.Location = New System.Drawing.Point(889, 150)
        Me.ResultLabel23.Name = StringResolver.Lookup(-1175619541)
        Me.ResultLabel23.Size = New System.Drawing.Size(81, 13)
        Me.ResultLabel23.TabIndex = 0
        Me.ResultLabel23.Text = StringResolver.Lookup(-1175619370)
        Me.InputBox08.BackColor = System.Drawing.Color.White
        Me.InputBox08.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox08.ForeColor = System.Drawing.Color.Red
        Me.InputBox08.Location = New System.Drawing.Point(771, 427)
        Me.InputBox08.Name = StringResolver.Lookup(-1175619495)
        Me.InputBox08.ReadOnly = True
        Me.InputBox08.Size = New System.Drawing.Size(100, 20)
        Me.InputBox08.TabIndex = 0
        Me.InputBox08.TabStop = False
        Me.InputBox08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox09.BackColor = System.Drawing.Color.White
        Me.InputBox09.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox09.ForeColor = System.Drawing.Color.Red
        Me.InputBox09.Location = New System.Drawing.Point(771, 392)
        Me.InputBox09.Name = StringResolver.Lookup(-1175619511)
        Me.InputBox09.ReadOnly = True
        Me.InputBox09.Size = New System.Drawing.Size(100, 20)
        Me.InputBox09.TabIndex = 0
        Me.InputBox09.TabStop = False
        Me.InputBox09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox10.BackColor = System.Drawing.Color.White
        Me.InputBox10.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox10.ForeColor = System.Drawing.Color.Red
        Me.InputBox10.Location = New System.Drawing.Point(771, 357)
        Me.InputBox10.Name = StringResolver.Lookup(-1175619463)
        Me.InputBox10.ReadOnly = True
        Me.InputBox10.Size = New System.Drawing.Size(100, 20)
        Me.InputBox10.TabIndex = 0
        Me.InputBox10.TabStop = False
        Me.InputBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox11.BackColor = System.Drawing.Color.White
        Me.InputBox11.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox11.ForeColor = System.Drawing.Color.Red
        Me.InputBox11.Location = New System.Drawing.Point(771, 322)
        Me.InputBox11.Name = StringResolver.Lookup(-1175619479)
        Me.InputBox11.ReadOnly = True
        Me.InputBox11.Size = New System.Drawing.Size(100, 20)
        Me.InputBox11.TabIndex = 0
        Me.InputBox11.TabStop = False
        Me.InputBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox12.BackColor = System.Drawing.Color.White
        Me.InputBox12.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox12.ForeColor = System.Drawing.Color.Red
        Me.InputBox12.Location = New System.Drawing.Point(771, 287)
        Me.InputBox12.Name = StringResolver.Lookup(-1175619175)
        Me.InputBox12.ReadOnly = True
        Me.InputBox12.Size = New System.Drawing.Size(100, 20)
        Me.InputBox12.TabIndex = 0
        Me.InputBox12.TabStop = False
        Me.InputBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox13.BackColor = System.Drawing.Color.White
        Me.InputBox13.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox13.ForeColor = System.Drawing.Color.Red
        Me.InputBox13.Location = New System.Drawing.Point(771, 252)
        Me.InputBox13.Name = StringResolver.Lookup(-1175619191)
        Me.InputBox13.ReadOnly = True
        Me.InputBox13.Size = New System.Drawing.Size(100, 20)
        Me.InputBox13.TabIndex = 0
        Me.InputBox13.TabStop = False
        Me.InputBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox14.BackColor = System.Drawing.Color.White
        Me.InputBox14.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox14.ForeColor = System.Drawing.Color.Red
        Me.InputBox14.Location = New System.Drawing.Point(771, 217)
        Me.InputBox14.Name = StringResolver.Lookup(-1175619143)
        Me.InputBox14.ReadOnly = True
        Me.InputBox14.Size = New System.Drawing.Size(100, 20)
        Me.InputBox14.TabIndex = 0
        Me.InputBox14.TabStop = False
        Me.InputBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox15.BackColor = System.Drawing.Color.White
        Me.InputBox15.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox15.ForeColor = System.Drawing.Color.Red
        Me.InputBox15.Location = New System.Drawing.Point(771, 182)
        Me.InputBox15.Name = StringResolver.Lookup(-1175619159)
        Me.InputBox15.ReadOnly = True
        Me.InputBox15.Size = New System.Drawing.Size(100, 20)
        Me.InputBox15.TabIndex = 0
        Me.InputBox15.TabStop = False
        Me.InputBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox16.BackColor = System.Drawing.Color.White
        Me.InputBox16.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox16.ForeColor = System.Drawing.Color.Red
        Me.InputBox16.Location = New System.Drawing.Point(771, 147)
        Me.InputBox16.Name = StringResolver.Lookup(-1175619111)
        Me.InputBox16.ReadOnly = True
        Me.InputBox16.Size = New System.Drawing.Size(100, 20)
        Me.InputBox16.TabIndex = 0
        Me.InputBox16.TabStop = False
        Me.InputBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResultLabel06.AutoSize = True
        Me.ResultLabel06.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel06.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel06.Location = New System.Drawing.Point(454, 430)
        Me.ResultLabel06.Name = StringResolver.Lookup(-1175619128)
        Me.ResultLabel06.Size = New System.Drawing.Size(202, 13)
        Me.ResultLabel06.TabIndex = 0
        Me.ResultLabel06.Text = StringResolver.Lookup(-1175619082)
        Me.ResultLabel07.AutoSize = True
        Me.ResultLabel07.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel07.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel07.Location = New System.Drawing.Point(454, 395)
        Me.ResultLabel07.Name = StringResolver.Lookup(-1175619298)
        Me.ResultLabel07.Size = New System.Drawing.Size(311, 13)
        Me.ResultLabel07.TabIndex = 0
        Me.ResultLabel07.Text = StringResolver.Lookup(-1175619316)
        Me.ResultLabel08.AutoSize = True
        Me.ResultLabel08.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel08.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel08.Location = New System.Drawing.Point(454, 360)
        Me.ResultLabel08.Name = StringResolver.Lookup(-1175619257)
        Me.ResultLabel08.Size = New System.Drawing.Size(202, 13)
        Me.ResultLabel08.TabIndex = 0
        Me.ResultLabel08.Text = StringResolver.Lookup(-1175619211)
        Me.ResultLabel09.AutoSize = True
        Me.ResultLabel09.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel09.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel09.Location = New System.Drawing.Point(454, 325)
        Me.ResultLabel09.Name = StringResolver.Lookup(-1175619939)
        Me.ResultLabel09.Size = New System.Drawing.Size(311, 13)
        Me.ResultLabel09.TabIndex = 0
        Me.ResultLabel09.Text = StringResolver.Lookup(-1175619957)
        Me.ResultLabel10.AutoSize = True
        Me.ResultLabel10.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel10.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel10.Location = New System.Drawing.Point(454, 290)
        Me.ResultLabel10.Name = StringResolver.Lookup(-1175619898)
        Me.ResultLabel10.Size = New System.Drawing.Size(202, 13)
        Me.ResultLabel10.TabIndex = 0
        Me.ResultLabel10.Text = StringResolver.Lookup(-1175619852)
        Me.ResultLabel11.AutoSize = True
        Me.ResultLabel11.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel11.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel11.Location = New System.Drawing.Point(454, 255)
        Me.ResultLabel11.Name = StringResolver.Lookup(-1175620068)
        Me.ResultLabel11.Size = New System.Drawing.Size(311, 13)
        Me.ResultLabel11.TabIndex = 0
        Me.ResultLabel11.Text = StringResolver.Lookup(-1175620086)
        Me.ResultLabel12.AutoSize = True
        Me.ResultLabel12.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel12.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel12.Location = New System.Drawing.Point(454, 220)
        Me.ResultLabel12.Name = StringResolver.Lookup(-1175620027)
        Me.ResultLabel12.Size = New System.Drawing.Size(202, 13)
        Me.ResultLabel12.TabIndex = 0
        Me.ResultLabel12.Text = StringResolver.Lookup(-1175619981)
        Me.ResultLabel13.AutoSize = True
        Me.ResultLabel13.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel13.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel13.Location = New System.Drawing.Point(454, 185)
        Me.ResultLabel13.Name = StringResolver.Lookup(-1175619685)
        Me.ResultLabel13.Size = New System.Drawing.Size(311, 13)
        Me.ResultLabel13.TabIndex = 0
        Me.ResultLabel13.Text = StringResolver.Lookup(-1175619703)
        Me.ResultLabel14.AutoSize = True
        Me.ResultLabel14.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel14.ForeColor = System.Drawing.Color.Red
        Me.ResultLabel14.Location = New System.Drawing.Point(454, 150)
        Me.ResultLabel14.Name = StringResolver.Lookup(-1175619644)
        Me.ResultLabel14.Size = New System.Drawing.Size(296, 13)
        Me.ResultLabel14.TabIndex = 0
        Me.ResultLabel14.Text = StringResolver.Lookup(-1175619598)
        Me.SubmitButton.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton.ForeColor = System.Drawing.Color.Red
        Me.SubmitButton.Location = New System.Drawing.Point(614, 113)
        Me.SubmitButton.Name = StringResolver.Lookup(-1175619827)
        Me.SubmitButton.Size = New System.Drawing.Size(211, 23)
        Me.SubmitButton.TabIndex = 0
        Me.SubmitButton.TabStop = False
        Me.SubmitButton.Text = StringResolver.Lookup(-1175619781)
        Me.SubmitButton.UseVisualStyleBackColor = True
        Me.ColumnLabel1.AutoSize = True
        Me.ColumnLabel1.ForeColor = System.Drawing.Color.Red
        Me.ColumnLabel1.Location = New System.Drawing.Point(925, 53)
        Me.ColumnLabel1.Name = StringResolver.Lookup(-1175619751)
        Me.ColumnLabel1.Size = New System.Drawing.Size(56, 13)
        Me.ColumnLabel1.TabIndex = 0
        Me.ColumnLabel1.Text = StringResolver.Lookup(-1175619769)
        Me.ColumnLabel2.AutoSize = True
        Me.ColumnLabel2.Location = New System.Drawing.Point(858, 53)
        Me.ColumnLabel2.Name = StringResolver.Lookup(-1175619720)
        Me.ColumnLabel2.Size = New System.Drawing.Size(33, 13)
        Me.ColumnLabel2.TabIndex = 0
        Me.ColumnLabel2.Text = StringResolver.Lookup(-1175619738)
        Me.ColumnLabel3.AutoSize = True
        Me.ColumnLabel3.Location = New System.Drawing.Point(779, 53)
        Me.ColumnLabel3.Name = StringResolver.Lookup(-1175620461)
        Me.ColumnLabel3.Size = New System.Drawing.Size(33, 13)
        Me.ColumnLabel3.TabIndex = 0
        Me.ColumnLabel3.Text = StringResolver.Lookup(-1175620479)
        Me.ResultLabel01.AutoSize = True
        Me.ResultLabel01.Location = New System.Drawing.Point(702, 53)
        Me.ResultLabel01.Name = StringResolver.Lookup(-1175620466)
        Me.ResultLabel01.Size = New System.Drawing.Size(33, 13)
        Me.ResultLabel01.TabIndex = 0
        Me.ResultLabel01.Text = StringResolver.Lookup(-1175620420)
        Me.ResultLabel02.AutoSize = True
        Me.ResultLabel02.Location = New System.Drawing.Point(622, 53)
        Me.ResultLabel02.Name = StringResolver.Lookup(-1175620439)
        Me.ResultLabel02.Size = New System.Drawing.Size(33, 13)
        Me.ResultLabel02.TabIndex = 0
        Me.ResultLabel02.Text = StringResolver.Lookup(-1175620393)
        Me.ResultLabel03.AutoSize = True
        Me.ResultLabel03.Location = New System.Drawing.Point(545, 53)
        Me.ResultLabel03.Name = StringResolver.Lookup(-1175620412)
        Me.ResultLabel03.Size = New System.Drawing.Size(33, 13)
        Me.ResultLabel03.TabIndex = 0
        Me.ResultLabel03.Text = StringResolver.Lookup(-1175620366)
        Me.ResultLabel04.AutoSize = True
        Me.ResultLabel04.Location = New System.Drawing.Point(468, 53)
        Me.ResultLabel04.Name = StringResolver.Lookup(-1175620353)
        Me.ResultLabel04.Size = New System.Drawing.Size(33, 13)
        Me.ResultLabel04.TabIndex = 0
        Me.ResultLabel04.Text = StringResolver.Lookup(-1175620371)
        Me.InputBox01.ForeColor = System.Drawing.Color.Red
        Me.InputBox01.Location = New System.Drawing.Point(927, 79)
        Me.InputBox01.MaxLength = 2
        Me.InputBox01.Name = StringResolver.Lookup(-1175620582)
        Me.InputBox01.Size = New System.Drawing.Size(55, 20)
        Me.InputBox01.TabIndex = 7
        Me.InputBox01.Text = StringResolver.Lookup(-1175623003)
        Me.InputBox01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResultLabel05.AutoSize = True
        Me.ResultLabel05.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel05.Location = New System.Drawing.Point(454, 30)
        Me.ResultLabel05.Name = StringResolver.Lookup(-1175620599)
        Me.ResultLabel05.Size = New System.Drawing.Size(509, 13)
        Me.ResultLabel05.TabIndex = 0
        Me.ResultLabel05.Text = StringResolver.Lookup(-1175620553)
        Me.InputBox02.Location = New System.Drawing.Point(849, 79)
        Me.InputBox02.MaxLength = 2
        Me.InputBox02.Name = StringResolver.Lookup(-1175620201)
        Me.InputBox02.Size = New System.Drawing.Size(55, 20)
        Me.InputBox02.TabIndex = 6
        Me.InputBox02.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox03.Location = New System.Drawing.Point(770, 79)
        Me.InputBox03.MaxLength = 2
        Me.InputBox03.Name = StringResolver.Lookup(-1175620218)
        Me.InputBox03.Size = New System.Drawing.Size(55, 20)
        Me.InputBox03.TabIndex = 5
        Me.InputBox03.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox04.Location = New System.Drawing.Point(692, 79)
        Me.InputBox04.MaxLength = 2
        Me.InputBox04.Name = StringResolver.Lookup(-1175620171)
        Me.InputBox04.Size = New System.Drawing.Size(55, 20)
        Me.InputBox04.TabIndex = 4
        Me.InputBox04.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox05.Location = New System.Drawing.Point(614, 79)
        Me.InputBox05.MaxLength = 2
        Me.InputBox05.Name = StringResolver.Lookup(-1175620188)
        Me.InputBox05.Size = New System.Drawing.Size(55, 20)
        Me.InputBox05.TabIndex = 3
        Me.InputBox05.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox06.Location = New System.Drawing.Point(535, 79)
        Me.InputBox06.MaxLength = 2
        Me.InputBox06.Name = StringResolver.Lookup(-1175620141)
        Me.InputBox06.Size = New System.Drawing.Size(55, 20)
        Me.InputBox06.TabIndex = 2
        Me.InputBox06.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox07.Location = New System.Drawing.Point(457, 79)
        Me.InputBox07.MaxLength = 2
        Me.InputBox07.Name = StringResolver.Lookup(-1175620158)
        Me.InputBox07.Size = New System.Drawing.Size(55, 20)
        Me.InputBox07.TabIndex = 1
        Me.InputBox07.Text = StringResolver.Lookup(-1175622921)
        Me.InputBox07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(33, 53)
        Me.LinkLabel1.Name = StringResolver.Lookup(-1175620111)
        Me.LinkLabel1.Size = New System.Drawing.Size(117, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = StringResolver.Lookup(-1175620126)
        Me.InfoLabel1.AutoSize = True
        Me.InfoLabel1.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel1.ForeColor = System.Drawing.Color.Red
        Me.InfoLabel1.Location = New System.Drawing.Point(176, 82)
        Me.InfoLabel1.Name = StringResolver.Lookup(-1175620321)
        Me.InfoLabel1.Size = New System.Drawing.Size(147, 13)
        Me.InfoLabel1.TabIndex = 0
        Me.InfoLabel1.Text = StringResolver.Lookup(-1175620339)
        Me.InfoLabel2.AutoSize = True
        Me.InfoLabel2.Location = New System.Drawing.Point(33, 82)
        Me.InfoLabel2.Name = StringResolver.Lookup(-1175620265)
        Me.InfoLabel2.Size = New System.Drawing.Size(137, 13)
        Me.InfoLabel2.TabIndex = 0
        Me.InfoLabel2.Text = StringResolver.Lookup(-1175620283)
        Me.InfoLabel3.AutoSize = True
        Me.InfoLabel3.Font = New System.Drawing.Font(StringResolver.Lookup(-1175622416), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel3.Location = New System.Drawing.Point(33, 30)
        Me.InfoLabel3.Name = StringResolver.Lookup(-1175620246)
        Me.InfoLabel3.Size = New System.Drawing.Size(327, 13)
        Me.InfoLabel3.TabIndex = 0
        Me.InfoLabel3.Text = StringResolver.Lookup(-1175620968)
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeColumns = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(36, 113)
        Me.DataGridView4.MultiSelect = False
        Me.DataGridView4.Name = StringResolver.Lookup(-1175620904)
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersWidth = 100
        Me.DataGridView4.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView4.Size = New System.Drawing.Size(324, 493)
        Me.DataGridView4.TabIndex = 0
        Me.DataGridView4.TabStop = False
        Me.TabPage6.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = StringResolver.Lookup(-1175620919)
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = StringResolver.Lookup(-1175620919)
        Me.TabPage7.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = StringResolver.Lookup(-1175620872)
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = StringResolver.Lookup(-1175620872)
        Me.TabPage8.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = StringResolver.Lookup(-1175620889)
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = StringResolver.Lookup(-1175620889)
        Me.TabPage9.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage9.Controls.Add(Me.TextBox1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = StringResolver.Lookup(-1175621098)
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1004, 642)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = StringResolver.Lookup(-1175621098)
        Me.TextBox1.ContextMenuStrip = Me.PresetContextMenu
        Me.TextBox1.Location = New System.Drawing.Point(397, 602)
        Me.TextBox1.Name = StringResolver.Lookup(-1175621115)
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        Me.PresetContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadPreset1ToolStripMenuItem, Me.ClearPreset1ToolStripMenuItem, Me.LoadPreset2ToolStripMenuItem, Me.ClearPreset2ToolStripMenuItem, Me.LoadPreset3ToolStripMenuItem, Me.ClearPreset3ToolStripMenuItem, Me.LoadPreset4ToolStripMenuItem, Me.ClearPreset4ToolStripMenuItem, Me.LoadPreset5ToolStripMenuItem, Me.ClearPreset5ToolStripMenuItem, Me.LoadPreset6ToolStripMenuItem, Me.ClearPreset6ToolStripMenuItem, Me.LoadPreset7ToolStripMenuItem, Me.ClearPreset7ToolStripMenuItem, Me.LoadPreset8ToolStripMenuItem, Me.ClearPreset8ToolStripMenuItem})
        Me.PresetContextMenu.Name = "PresetContextMenu"
        Me.PresetContextMenu.Size = New System.Drawing.Size(153, 356)
        Me.LoadPreset1ToolStripMenuItem.Name = "LoadPreset1ToolStripMenuItem"
        Me.LoadPreset1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset1ToolStripMenuItem.Text = "Load preset 1"
        Me.ClearPreset1ToolStripMenuItem.Name = "ClearPreset1ToolStripMenuItem"
        Me.ClearPreset1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset1ToolStripMenuItem.Text = "Clear preset 1"
        Me.LoadPreset2ToolStripMenuItem.Name = "LoadPreset2ToolStripMenuItem"
        Me.LoadPreset2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset2ToolStripMenuItem.Text = "Load preset 2"
        Me.ClearPreset2ToolStripMenuItem.Name = "ClearPreset2ToolStripMenuItem"
        Me.ClearPreset2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset2ToolStripMenuItem.Text = "Clear preset 2"
        Me.LoadPreset3ToolStripMenuItem.Name = "LoadPreset3ToolStripMenuItem"
        Me.LoadPreset3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset3ToolStripMenuItem.Text = "Load preset 3"
        Me.ClearPreset3ToolStripMenuItem.Name = "ClearPreset3ToolStripMenuItem"
        Me.ClearPreset3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset3ToolStripMenuItem.Text = "Clear preset 3"
        Me.LoadPreset4ToolStripMenuItem.Name = "LoadPreset4ToolStripMenuItem"
        Me.LoadPreset4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset4ToolStripMenuItem.Text = "Load preset 4"
        Me.ClearPreset4ToolStripMenuItem.Name = "ClearPreset4ToolStripMenuItem"
        Me.ClearPreset4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset4ToolStripMenuItem.Text = "Clear preset 4"
        Me.LoadPreset5ToolStripMenuItem.Name = "LoadPreset5ToolStripMenuItem"
        Me.LoadPreset5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset5ToolStripMenuItem.Text = "Load preset 5"
        Me.ClearPreset5ToolStripMenuItem.Name = "ClearPreset5ToolStripMenuItem"
        Me.ClearPreset5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset5ToolStripMenuItem.Text = "Clear preset 5"
        Me.LoadPreset6ToolStripMenuItem.Name = "LoadPreset6ToolStripMenuItem"
        Me.LoadPreset6ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset6ToolStripMenuItem.Text = "Load preset 6"
        Me.ClearPreset6ToolStripMenuItem.Name = "ClearPreset6ToolStripMenuItem"
        Me.ClearPreset6ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset6ToolStripMenuItem.Text = "Clear preset 6"
        Me.LoadPreset7ToolStripMenuItem.Name = "LoadPreset7ToolStripMenuItem"
        Me.LoadPreset7ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset7ToolStripMenuItem.Text = "Load preset 7"
        Me.ClearPreset7ToolStripMenuItem.Name = "ClearPreset7ToolStripMenuItem"
        Me.ClearPreset7ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset7ToolStripMenuItem.Text = "Clear preset 7"
        Me.LoadPreset8ToolStripMenuItem.Name = "LoadPreset8ToolStripMenuItem"
        Me.LoadPreset8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadPreset8ToolStripMenuItem.Text = "Load preset 8"
        Me.ClearPreset8ToolStripMenuItem.Name = "ClearPreset8ToolStripMenuItem"
        Me.ClearPreset8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearPreset8ToolStripMenuItem.Text = "Clear preset 8"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1012, 668)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MainTabControl)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject(StringResolver.Lookup(-1175621068)), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = StringResolver.Lookup(-1175621083)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringResolver.Lookup(-1175621039)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemContextMenu.ResumeLayout(False)
        Me.PresetContextMenu.ResumeLayout(False)
        Me.SectionGroup01.ResumeLayout(False)
        Me.SectionGroup01.PerformLayout()
        Me.SectionGroup02.ResumeLayout(False)
        Me.SectionGroup02.PerformLayout()
        Me.SectionGroup03.ResumeLayout(False)
        Me.SectionGroup03.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
