Partial Class history
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(history))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.input1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.input2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.editbetdets = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.mastersystemtext = New DevComponents.DotNetBar.LabelX()
        Me.oddstext = New DevComponents.Editors.DoubleInput()
        Me.updateresult = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.systemtext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.selectiontext = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.betreftext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.record = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx35 = New DevComponents.DotNetBar.PanelEx()
        Me.reportgo = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.topscroll = New DevComponents.DotNetBar.ButtonX()
        Me.gridtitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.strikeno = New DevComponents.DotNetBar.LabelX()
        Me.betno = New DevComponents.DotNetBar.LabelX()
        Me.daynumber = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.bottomscroll = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.exclude = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.comcheck = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.comm = New DevComponents.Editors.DoubleInput()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxX10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx33 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.profilelist = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.zg2 = New ZedGraph.ZedGraphControl()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.profitno2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.zg1 = New ZedGraph.ZedGraphControl()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.totalstakes = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.profitno = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.input1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.editbetdets.SuspendLayout()
        CType(Me.oddstext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        CType(Me.record, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.PanelEx35.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.comm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx10.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx33.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'input1
        '
        Me.input1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.input1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.input1.ButtonDropDown.Visible = True
        Me.input1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input1.IsPopupCalendarOpen = False
        Me.input1.Location = New System.Drawing.Point(63, 30)
        Me.input1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.input1.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.input1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.input1.MonthCalendar.ClearButtonVisible = True
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.input1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.input1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input1.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.input1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.input1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.input1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.input1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.input1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input1.MonthCalendar.TodayButtonVisible = True
        Me.input1.Name = "input1"
        Me.input1.Size = New System.Drawing.Size(104, 25)
        Me.input1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.input1.TabIndex = 0
        Me.input1.Value = New Date(2019, 1, 31, 0, 0, 0, 0)
        '
        'input2
        '
        Me.input2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.input2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.input2.ButtonDropDown.Visible = True
        Me.input2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input2.IsPopupCalendarOpen = False
        Me.input2.Location = New System.Drawing.Point(233, 30)
        Me.input2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.input2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.input2.MonthCalendar.ClearButtonVisible = True
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.input2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.input2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input2.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.input2.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.input2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.input2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.input2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.input2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.input2.MonthCalendar.TodayButtonVisible = True
        Me.input2.Name = "input2"
        Me.input2.Size = New System.Drawing.Size(111, 25)
        Me.input2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.input2.TabIndex = 1
        Me.input2.Value = New Date(2019, 1, 31, 0, 0, 0, 0)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx28, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBarX1, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1008, 711)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(2, 152)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx1.Size = New System.Drawing.Size(1004, 452)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 56
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx4, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1002, 450)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 28)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1002, 394)
        Me.Panel4.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.editbetdets)
        Me.Panel3.Controls.Add(Me.record)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1002, 394)
        Me.Panel3.TabIndex = 13
        '
        'editbetdets
        '
        Me.editbetdets.CanvasColor = System.Drawing.SystemColors.Control
        Me.editbetdets.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.editbetdets.Controls.Add(Me.LabelX13)
        Me.editbetdets.Controls.Add(Me.mastersystemtext)
        Me.editbetdets.Controls.Add(Me.oddstext)
        Me.editbetdets.Controls.Add(Me.updateresult)
        Me.editbetdets.Controls.Add(Me.PanelEx9)
        Me.editbetdets.Controls.Add(Me.PanelEx8)
        Me.editbetdets.Controls.Add(Me.ButtonX7)
        Me.editbetdets.Controls.Add(Me.systemtext)
        Me.editbetdets.Controls.Add(Me.LabelX12)
        Me.editbetdets.Controls.Add(Me.selectiontext)
        Me.editbetdets.Controls.Add(Me.betreftext)
        Me.editbetdets.Controls.Add(Me.LabelX10)
        Me.editbetdets.Controls.Add(Me.LabelX9)
        Me.editbetdets.Controls.Add(Me.LabelX7)
        Me.editbetdets.Controls.Add(Me.LabelX2)
        Me.editbetdets.DisabledBackColor = System.Drawing.Color.Empty
        Me.editbetdets.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.editbetdets.ExpandButtonVisible = False
        Me.editbetdets.HideControlsWhenCollapsed = True
        Me.editbetdets.Location = New System.Drawing.Point(0, 303)
        Me.editbetdets.Margin = New System.Windows.Forms.Padding(0)
        Me.editbetdets.Name = "editbetdets"
        Me.editbetdets.Size = New System.Drawing.Size(1002, 91)
        Me.editbetdets.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.editbetdets.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editbetdets.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editbetdets.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.editbetdets.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.editbetdets.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.editbetdets.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.editbetdets.Style.GradientAngle = 90
        Me.editbetdets.TabIndex = 13
        Me.editbetdets.TitleHeight = 0
        Me.editbetdets.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.editbetdets.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.editbetdets.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.editbetdets.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.editbetdets.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.editbetdets.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.editbetdets.TitleStyle.GradientAngle = 90
        Me.editbetdets.TitleText = "Edit Bet"
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(8, 63)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(131, 23)
        Me.LabelX13.TabIndex = 376
        Me.LabelX13.Text = "Linked To System :"
        '
        'mastersystemtext
        '
        Me.mastersystemtext.BackColor = System.Drawing.Color.Transparent
        Me.mastersystemtext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mastersystemtext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mastersystemtext.Location = New System.Drawing.Point(145, 63)
        Me.mastersystemtext.Name = "mastersystemtext"
        Me.mastersystemtext.Size = New System.Drawing.Size(73, 23)
        Me.mastersystemtext.TabIndex = 375
        Me.mastersystemtext.Text = "0"
        '
        'oddstext
        '
        Me.oddstext.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.oddstext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oddstext.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.oddstext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oddstext.Increment = 0.01R
        Me.oddstext.Location = New System.Drawing.Point(293, 53)
        Me.oddstext.Margin = New System.Windows.Forms.Padding(10)
        Me.oddstext.MaxValue = 1000.0R
        Me.oddstext.MinValue = 0.01R
        Me.oddstext.Name = "oddstext"
        Me.oddstext.Size = New System.Drawing.Size(215, 26)
        Me.oddstext.TabIndex = 368
        Me.oddstext.Value = 100.0R
        '
        'updateresult
        '
        Me.updateresult.DisplayMember = "Text"
        Me.updateresult.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.updateresult.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateresult.FormattingEnabled = True
        Me.updateresult.ItemHeight = 21
        Me.updateresult.Location = New System.Drawing.Point(642, 11)
        Me.updateresult.Name = "updateresult"
        Me.updateresult.Size = New System.Drawing.Size(210, 27)
        Me.updateresult.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.updateresult.TabIndex = 30
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx9.Controls.Add(Me.ButtonX6)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Location = New System.Drawing.Point(781, 49)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(160, 35)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 21
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(160, 35)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX6.Symbol = ChrW(&HF00D)
        Me.ButtonX6.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX6.TabIndex = 13
        Me.ButtonX6.Text = "Delete Bet"
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx8.Controls.Add(Me.ButtonX5)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(573, 49)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(190, 34)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 17
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(190, 34)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX5.Symbol = ChrW(&HF00C)
        Me.ButtonX5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX5.TabIndex = 12
        Me.ButtonX5.Text = "Update Bet Details"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX7.Location = New System.Drawing.Point(962, 1)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(37, 30)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX7.TabIndex = 16
        '
        'systemtext
        '
        Me.systemtext.BackColor = System.Drawing.Color.Transparent
        Me.systemtext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemtext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemtext.Location = New System.Drawing.Point(145, 37)
        Me.systemtext.Name = "systemtext"
        Me.systemtext.Size = New System.Drawing.Size(73, 23)
        Me.systemtext.TabIndex = 15
        Me.systemtext.Text = "0"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(8, 37)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(75, 23)
        Me.LabelX12.TabIndex = 14
        Me.LabelX12.Text = "System :"
        '
        'selectiontext
        '
        Me.selectiontext.Border.Class = "TextBoxBorder"
        Me.selectiontext.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.selectiontext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectiontext.Location = New System.Drawing.Point(293, 11)
        Me.selectiontext.Name = "selectiontext"
        Me.selectiontext.PreventEnterBeep = True
        Me.selectiontext.Size = New System.Drawing.Size(215, 26)
        Me.selectiontext.TabIndex = 9
        '
        'betreftext
        '
        Me.betreftext.BackColor = System.Drawing.Color.Transparent
        Me.betreftext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betreftext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betreftext.Location = New System.Drawing.Point(77, 12)
        Me.betreftext.Name = "betreftext"
        Me.betreftext.Size = New System.Drawing.Size(106, 23)
        Me.betreftext.TabIndex = 8
        Me.betreftext.Text = "0"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(9, 12)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(75, 23)
        Me.LabelX10.TabIndex = 7
        Me.LabelX10.Text = "BetRef :"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(575, 12)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(61, 23)
        Me.LabelX9.TabIndex = 6
        Me.LabelX9.Text = "Result :"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(235, 54)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(52, 23)
        Me.LabelX7.TabIndex = 5
        Me.LabelX7.Text = "Odds :"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(212, 11)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 4
        Me.LabelX2.Text = "Selection :"
        '
        'record
        '
        Me.record.AllowUserToAddRows = False
        Me.record.AllowUserToDeleteRows = False
        Me.record.AllowUserToResizeColumns = False
        Me.record.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.record.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.record.BackgroundColor = System.Drawing.Color.White
        Me.record.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.record.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.record.DefaultCellStyle = DataGridViewCellStyle3
        Me.record.Dock = System.Windows.Forms.DockStyle.Fill
        Me.record.EnableHeadersVisualStyles = False
        Me.record.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.record.HighlightSelectedColumnHeaders = False
        Me.record.Location = New System.Drawing.Point(0, 0)
        Me.record.Margin = New System.Windows.Forms.Padding(0)
        Me.record.MultiSelect = False
        Me.record.Name = "record"
        Me.record.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.record.RowHeadersVisible = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.record.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.record.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.record.RowTemplate.Height = 20
        Me.record.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.record.Size = New System.Drawing.Size(1002, 394)
        Me.record.TabIndex = 1
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(1001, 28)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx3.Style.ForeColor.Color = System.Drawing.Color.Yellow
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 2
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1001.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel15, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1001, 28)
        Me.TableLayoutPanel4.TabIndex = 9
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 11
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.PanelEx35, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.ButtonX19, 8, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.ButtonX18, 4, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.ButtonX15, 6, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.topscroll, 10, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.gridtitle, 2, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(1001, 28)
        Me.TableLayoutPanel15.TabIndex = 4
        '
        'PanelEx35
        '
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx35.Controls.Add(Me.reportgo)
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx35.Size = New System.Drawing.Size(109, 22)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 104
        '
        'reportgo
        '
        Me.reportgo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.reportgo.BackColor = System.Drawing.Color.White
        Me.reportgo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.reportgo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reportgo.Enabled = False
        Me.reportgo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reportgo.Location = New System.Drawing.Point(1, 1)
        Me.reportgo.Margin = New System.Windows.Forms.Padding(0)
        Me.reportgo.Name = "reportgo"
        Me.reportgo.Size = New System.Drawing.Size(107, 20)
        Me.reportgo.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.reportgo.Symbol = ChrW(&HF080)
        Me.reportgo.SymbolColor = System.Drawing.Color.SteelBlue
        Me.reportgo.SymbolSize = 15.0!
        Me.reportgo.TabIndex = 12
        Me.reportgo.Text = "View Report"
        Me.reportgo.Tooltip = "Dashboard View"
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX19.Image = CType(resources.GetObject("ButtonX19.Image"), System.Drawing.Image)
        Me.ButtonX19.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX19.Location = New System.Drawing.Point(912, 1)
        Me.ButtonX19.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(38, 26)
        Me.ButtonX19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX19.SymbolSize = 20.0!
        Me.ButtonX19.TabIndex = 465
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Image = CType(resources.GetObject("ButtonX18.Image"), System.Drawing.Image)
        Me.ButtonX18.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX18.Location = New System.Drawing.Point(822, 1)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(38, 26)
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 20.0!
        Me.ButtonX18.TabIndex = 464
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Image = CType(resources.GetObject("ButtonX15.Image"), System.Drawing.Image)
        Me.ButtonX15.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX15.Location = New System.Drawing.Point(867, 1)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(38, 26)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSize = 20.0!
        Me.ButtonX15.TabIndex = 397
        '
        'topscroll
        '
        Me.topscroll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.topscroll.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.topscroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.topscroll.Location = New System.Drawing.Point(981, 0)
        Me.topscroll.Margin = New System.Windows.Forms.Padding(0)
        Me.topscroll.Name = "topscroll"
        Me.topscroll.Size = New System.Drawing.Size(20, 28)
        Me.topscroll.Symbol = ChrW(&HF102)
        Me.topscroll.SymbolColor = System.Drawing.Color.SteelBlue
        Me.topscroll.SymbolSize = 20.0!
        Me.topscroll.TabIndex = 396
        '
        'gridtitle
        '
        Me.gridtitle.BackColor = System.Drawing.Color.Transparent
        Me.gridtitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gridtitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridtitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridtitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridtitle.Location = New System.Drawing.Point(265, 0)
        Me.gridtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gridtitle.Name = "gridtitle"
        Me.gridtitle.PaddingLeft = 5
        Me.gridtitle.Size = New System.Drawing.Size(456, 28)
        Me.gridtitle.TabIndex = 9
        Me.gridtitle.Text = "Bet History Results"
        Me.gridtitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(0, 422)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(1002, 28)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 12
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.strikeno, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.betno, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.daynumber, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX18, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX19, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX20, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.bottomscroll, 11, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1002, 28)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'strikeno
        '
        Me.strikeno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.strikeno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.strikeno.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strikeno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.strikeno.Location = New System.Drawing.Point(712, 2)
        Me.strikeno.Margin = New System.Windows.Forms.Padding(2)
        Me.strikeno.Name = "strikeno"
        Me.strikeno.Size = New System.Drawing.Size(76, 24)
        Me.strikeno.TabIndex = 3
        Me.strikeno.Text = "0"
        '
        'betno
        '
        Me.betno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betno.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.betno.Location = New System.Drawing.Point(432, 2)
        Me.betno.Margin = New System.Windows.Forms.Padding(2)
        Me.betno.Name = "betno"
        Me.betno.Size = New System.Drawing.Size(76, 24)
        Me.betno.TabIndex = 1
        Me.betno.Text = "0"
        '
        'daynumber
        '
        Me.daynumber.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daynumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daynumber.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daynumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.daynumber.Location = New System.Drawing.Point(152, 2)
        Me.daynumber.Margin = New System.Windows.Forms.Padding(2)
        Me.daynumber.Name = "daynumber"
        Me.daynumber.Size = New System.Drawing.Size(76, 24)
        Me.daynumber.TabIndex = 26
        Me.daynumber.Text = "0"
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(0, 0)
        Me.LabelX18.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.PaddingLeft = 3
        Me.LabelX18.Size = New System.Drawing.Size(150, 28)
        Me.LabelX18.TabIndex = 8
        Me.LabelX18.Text = "Number of Days :"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(280, 0)
        Me.LabelX19.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(150, 28)
        Me.LabelX19.TabIndex = 10
        Me.LabelX19.Text = "No. Of Bets :"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(560, 0)
        Me.LabelX20.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(150, 28)
        Me.LabelX20.TabIndex = 11
        Me.LabelX20.Text = "Strike Rate :"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'bottomscroll
        '
        Me.bottomscroll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bottomscroll.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.bottomscroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bottomscroll.Location = New System.Drawing.Point(982, 0)
        Me.bottomscroll.Margin = New System.Windows.Forms.Padding(0)
        Me.bottomscroll.Name = "bottomscroll"
        Me.bottomscroll.Size = New System.Drawing.Size(20, 28)
        Me.bottomscroll.Symbol = ChrW(&HF103)
        Me.bottomscroll.SymbolColor = System.Drawing.Color.SteelBlue
        Me.bottomscroll.SymbolSize = 20.0!
        Me.bottomscroll.TabIndex = 395
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx28.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(2, 4)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx28.Size = New System.Drawing.Size(1004, 145)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 52
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Panel6, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx33, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(1002, 143)
        Me.TableLayoutPanel19.TabIndex = 7
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.exclude)
        Me.Panel6.Controls.Add(Me.comcheck)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel6.Controls.Add(Me.PanelEx2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 28)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1002, 115)
        Me.Panel6.TabIndex = 1
        '
        'exclude
        '
        Me.exclude.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.exclude.Checked = True
        Me.exclude.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.exclude.CheckState = System.Windows.Forms.CheckState.Checked
        Me.exclude.CheckValue = "Y"
        Me.exclude.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exclude.Location = New System.Drawing.Point(356, 55)
        Me.exclude.Name = "exclude"
        Me.exclude.Size = New System.Drawing.Size(173, 23)
        Me.exclude.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.exclude.TabIndex = 60
        Me.exclude.Text = "Exclude Cancel/Void Bets"
        '
        'comcheck
        '
        Me.comcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comcheck.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.comcheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comcheck.Location = New System.Drawing.Point(562, 55)
        Me.comcheck.Name = "comcheck"
        Me.comcheck.Size = New System.Drawing.Size(425, 23)
        Me.comcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.comcheck.TabIndex = 56
        Me.comcheck.Text = "Calculate Commission on Market Net Profit. (Grouped by Market ID)"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.input2, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.input1, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX14, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ComboBoxEx1, 2, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 53)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(347, 56)
        Me.TableLayoutPanel5.TabIndex = 55
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel5.SetColumnSpan(Me.LabelX3, 2)
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(1, 1)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(168, 26)
        Me.LabelX3.TabIndex = 10
        Me.LabelX3.Text = "Date Range :"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(1, 29)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(58, 26)
        Me.LabelX1.TabIndex = 12
        Me.LabelX1.Text = "From :"
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(171, 29)
        Me.LabelX14.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(58, 26)
        Me.LabelX14.TabIndex = 13
        Me.LabelX14.Text = "To :"
        '
        'ComboBoxEx1
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.ComboBoxEx1, 2)
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 16
        Me.ComboBoxEx1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem25, Me.ComboItem26, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem10, Me.ComboItem11})
        Me.ComboBoxEx1.Location = New System.Drawing.Point(173, 3)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(171, 22)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ComboBoxEx1.TabIndex = 11
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Custom"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Today"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Yesterday"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "Yesterday + 1"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "Yesterday + 2"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Last 7 Days"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Last 30 Days"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Last 100 days"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Last 200 Days"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Last 365 Days"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 6
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx10, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel14, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx7, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1002, 50)
        Me.TableLayoutPanel6.TabIndex = 48
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX16, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.comm, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(854, 2)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(146, 46)
        Me.TableLayoutPanel7.TabIndex = 56
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(1, 1)
        Me.LabelX16.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(84, 44)
        Me.LabelX16.TabIndex = 22
        Me.LabelX16.Text = "Commission :"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        Me.LabelX16.WordWrap = True
        '
        'comm
        '
        Me.comm.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.comm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comm.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.comm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comm.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comm.Increment = 0.1R
        Me.comm.Location = New System.Drawing.Point(89, 10)
        Me.comm.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.comm.MaxValue = 10.0R
        Me.comm.MinValue = 0R
        Me.comm.Name = "comm"
        Me.comm.ShowUpDown = True
        Me.comm.Size = New System.Drawing.Size(54, 25)
        Me.comm.TabIndex = 21
        Me.comm.Value = 5.0R
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx10.Controls.Add(Me.ButtonX9)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(111, 6)
        Me.PanelEx10.Margin = New System.Windows.Forms.Padding(6)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(98, 38)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 55
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Image = CType(resources.GetObject("ButtonX9.Image"), System.Drawing.Image)
        Me.ButtonX9.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(98, 38)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX9.Symbol = ChrW(&HF096)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSize = 14.0!
        Me.ButtonX9.TabIndex = 40
        Me.ButtonX9.Text = "Unselect All"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 4
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX10, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX7, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX2, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX1, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX3, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX6, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX5, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.CheckBoxX8, 2, 1)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(225, 0)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(617, 50)
        Me.TableLayoutPanel14.TabIndex = 60
        '
        'CheckBoxX10
        '
        Me.CheckBoxX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX10.Checked = True
        Me.CheckBoxX10.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX10.CheckValue = "Y"
        Me.CheckBoxX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX10.Location = New System.Drawing.Point(465, 28)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(149, 19)
        Me.CheckBoxX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX10.TabIndex = 62
        Me.CheckBoxX10.Text = "System8"
        '
        'CheckBoxX7
        '
        Me.CheckBoxX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX7.Checked = True
        Me.CheckBoxX7.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX7.CheckValue = "Y"
        Me.CheckBoxX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX7.Location = New System.Drawing.Point(157, 28)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX7.TabIndex = 60
        Me.CheckBoxX7.Text = "System6"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.Checked = True
        Me.CheckBoxX2.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX2.CheckValue = "Y"
        Me.CheckBoxX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX2.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(146, 19)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX2.TabIndex = 8
        Me.CheckBoxX2.Text = "System1"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX1.Location = New System.Drawing.Point(157, 3)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX1.TabIndex = 7
        Me.CheckBoxX1.Text = "System2"
        '
        'CheckBoxX3
        '
        Me.CheckBoxX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX3.Checked = True
        Me.CheckBoxX3.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX3.CheckValue = "Y"
        Me.CheckBoxX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX3.Location = New System.Drawing.Point(311, 3)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX3.TabIndex = 9
        Me.CheckBoxX3.Text = "System3"
        '
        'CheckBoxX6
        '
        Me.CheckBoxX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX6.Checked = True
        Me.CheckBoxX6.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX6.CheckValue = "Y"
        Me.CheckBoxX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX6.Location = New System.Drawing.Point(3, 28)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX6.TabIndex = 39
        Me.CheckBoxX6.Text = "System5"
        '
        'CheckBoxX5
        '
        Me.CheckBoxX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX5.Checked = True
        Me.CheckBoxX5.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX5.CheckValue = "Y"
        Me.CheckBoxX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX5.Location = New System.Drawing.Point(465, 3)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(149, 19)
        Me.CheckBoxX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX5.TabIndex = 29
        Me.CheckBoxX5.Text = "System4"
        '
        'CheckBoxX8
        '
        Me.CheckBoxX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX8.Checked = True
        Me.CheckBoxX8.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX8.CheckValue = "Y"
        Me.CheckBoxX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX8.Location = New System.Drawing.Point(311, 28)
        Me.CheckBoxX8.Name = "CheckBoxX8"
        Me.CheckBoxX8.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.CheckBoxX8.TabIndex = 61
        Me.CheckBoxX8.Text = "System7"
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx7.Controls.Add(Me.ButtonX8)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(6, 6)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(6)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(93, 38)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 40
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Image = CType(resources.GetObject("ButtonX8.Image"), System.Drawing.Image)
        Me.ButtonX8.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(93, 38)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX8.Symbol = ChrW(&HF046)
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.SymbolSize = 14.0!
        Me.ButtonX8.TabIndex = 40
        Me.ButtonX8.Text = "Select All"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx2.Controls.Add(Me.ButtonX1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(521, 82)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(425, 27)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 40
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(425, 27)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.ButtonX1.Symbol = ChrW(&HF019)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 14.0!
        Me.ButtonX1.TabIndex = 5
        Me.ButtonX1.Text = "Fetch History"
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx33.Controls.Add(Me.TableLayoutPanel23)
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx33.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(1001, 28)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx33.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx33.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx33.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx33.Style.ForeColor.Color = System.Drawing.Color.Yellow
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 2
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 5
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX4, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.profilelist, 4, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX11, 2, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(1001, 28)
        Me.TableLayoutPanel23.TabIndex = 9
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(804, 3)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(64, 22)
        Me.LabelX4.TabIndex = 43
        Me.LabelX4.Text = "Profile :"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'profilelist
        '
        Me.profilelist.DisplayMember = "Text"
        Me.profilelist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.profilelist.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.profilelist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profilelist.FormattingEnabled = True
        Me.profilelist.ItemHeight = 17
        Me.profilelist.Location = New System.Drawing.Point(873, 2)
        Me.profilelist.Margin = New System.Windows.Forms.Padding(2)
        Me.profilelist.Name = "profilelist"
        Me.profilelist.Size = New System.Drawing.Size(126, 23)
        Me.profilelist.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.profilelist.TabIndex = 44
        Me.profilelist.Text = "Default"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX11.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX11.Location = New System.Drawing.Point(200, 0)
        Me.LabelX11.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(600, 28)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "Bet History Criteria"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 5
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel11, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel10, 1, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(5, 611)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(998, 94)
        Me.TableLayoutPanel8.TabIndex = 12
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.zg2, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel13, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(509, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(469, 94)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'zg2
        '
        Me.zg2.BackColor = System.Drawing.Color.White
        Me.zg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zg2.Location = New System.Drawing.Point(0, 20)
        Me.zg2.Margin = New System.Windows.Forms.Padding(0)
        Me.zg2.Name = "zg2"
        Me.zg2.ScrollGrace = 0R
        Me.zg2.ScrollMaxX = 0R
        Me.zg2.ScrollMaxY = 0R
        Me.zg2.ScrollMaxY2 = 0R
        Me.zg2.ScrollMinX = 0R
        Me.zg2.ScrollMinY = 0R
        Me.zg2.ScrollMinY2 = 0R
        Me.zg2.Size = New System.Drawing.Size(469, 74)
        Me.zg2.TabIndex = 5
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.profitno2, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX5, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(469, 20)
        Me.TableLayoutPanel13.TabIndex = 0
        '
        'profitno2
        '
        Me.profitno2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.profitno2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.profitno2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profitno2.ForeColor = System.Drawing.Color.Black
        Me.profitno2.Location = New System.Drawing.Point(237, 3)
        Me.profitno2.Name = "profitno2"
        Me.profitno2.Size = New System.Drawing.Size(229, 14)
        Me.profitno2.TabIndex = 7
        Me.profitno2.Text = "0"
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(3, 3)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(228, 14)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "£1 Stake Profit"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.zg1, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel12, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(20, 0)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(469, 94)
        Me.TableLayoutPanel10.TabIndex = 1
        '
        'zg1
        '
        Me.zg1.BackColor = System.Drawing.Color.White
        Me.zg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zg1.Location = New System.Drawing.Point(0, 20)
        Me.zg1.Margin = New System.Windows.Forms.Padding(0)
        Me.zg1.Name = "zg1"
        Me.zg1.ScrollGrace = 0R
        Me.zg1.ScrollMaxX = 0R
        Me.zg1.ScrollMaxY = 0R
        Me.zg1.ScrollMaxY2 = 0R
        Me.zg1.ScrollMinX = 0R
        Me.zg1.ScrollMinY = 0R
        Me.zg1.ScrollMinY2 = 0R
        Me.zg1.Size = New System.Drawing.Size(469, 74)
        Me.zg1.TabIndex = 4
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 4
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.Controls.Add(Me.totalstakes, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX6, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.profitno, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX8, 2, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(469, 20)
        Me.TableLayoutPanel12.TabIndex = 0
        '
        'totalstakes
        '
        Me.totalstakes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totalstakes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totalstakes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalstakes.ForeColor = System.Drawing.Color.Black
        Me.totalstakes.Location = New System.Drawing.Point(123, 3)
        Me.totalstakes.Name = "totalstakes"
        Me.totalstakes.Size = New System.Drawing.Size(110, 14)
        Me.totalstakes.TabIndex = 17
        Me.totalstakes.Text = "0"
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(3, 3)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(114, 14)
        Me.LabelX6.TabIndex = 17
        Me.LabelX6.Text = "Actual Total Stakes"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'profitno
        '
        Me.profitno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.profitno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.profitno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profitno.ForeColor = System.Drawing.Color.Black
        Me.profitno.Location = New System.Drawing.Point(355, 3)
        Me.profitno.Name = "profitno"
        Me.profitno.Size = New System.Drawing.Size(111, 14)
        Me.profitno.TabIndex = 5
        Me.profitno.Text = "0"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(239, 3)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(110, 14)
        Me.LabelX8.TabIndex = 4
        Me.LabelX8.Text = "Actual Profit"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.ProgressBarX1.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX1.ChunkColor = System.Drawing.Color.Green
        Me.ProgressBarX1.ChunkColor2 = System.Drawing.Color.Green
        Me.ProgressBarX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBarX1.Location = New System.Drawing.Point(3, 149)
        Me.ProgressBarX1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(1002, 3)
        Me.ProgressBarX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBarX1.TabIndex = 27
        Me.ProgressBarX1.Text = "ProgressBarX1"
        '
        'history
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 711)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 750)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 750)
        Me.Name = "history"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Historical Bet Ledger "
        CType(Me.input1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.editbetdets.ResumeLayout(False)
        CType(Me.oddstext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        CType(Me.record, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.PanelEx35.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.comm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx10.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx33.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
