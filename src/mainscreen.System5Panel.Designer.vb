Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.PanelEx47.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx47.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx47.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx47.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx47.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx47.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx47.Style.GradientAngle = 90
        Me.PanelEx47.TabIndex = 127
        '
        'ButtonX51
        '
        Me.ButtonX51.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX51.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX51.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX51.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX51.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX51.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX51.Name = "ButtonX51"
        Me.ButtonX51.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX51.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX51.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX51.Symbol = ChrW(&HF14A)
        Me.ButtonX51.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX51.SymbolSize = 15.0!
        Me.ButtonX51.TabIndex = 0
        Me.ButtonX51.Text = "Selections"
        '
        'PanelEx44
        '
        Me.PanelEx44.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx44.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx44.Controls.Add(Me.TableLayoutPanel10)
        Me.PanelEx44.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx44.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx44.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx44.Name = "PanelEx44"
        Me.PanelEx44.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx44.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx44.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx44.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx44.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx44.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx44.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx44.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx44.Style.GradientAngle = 90
        Me.PanelEx44.TabIndex = 123
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX21, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.master1s, 1, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel10.TabIndex = 9
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX21.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(0, 0)
        Me.LabelX21.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.PaddingLeft = 2
        Me.LabelX21.Size = New System.Drawing.Size(46, 1)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "Status :"
        '
        'master1s
        '
        Me.master1s.BackColor = System.Drawing.Color.Transparent
        Me.master1s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master1s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master1s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master1s.Location = New System.Drawing.Point(51, 5)
        Me.master1s.Margin = New System.Windows.Forms.Padding(5)
        Me.master1s.Name = "master1s"
        Me.master1s.PaddingLeft = 2
        Me.master1s.Size = New System.Drawing.Size(19, 1)
        Me.master1s.TabIndex = 1
        Me.master1s.Text = "OFF"
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel34.SetColumnSpan(Me.PanelEx33, 2)
        Me.PanelEx33.Controls.Add(Me.TableLayoutPanel88)
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx33.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx33.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx33.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx33.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 116
        '
        'TableLayoutPanel88
        '
        Me.TableLayoutPanel88.ColumnCount = 2
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel88.Controls.Add(Me.ButtonX50, 0, 0)
        Me.TableLayoutPanel88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel88.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel88.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel88.Name = "TableLayoutPanel88"
        Me.TableLayoutPanel88.RowCount = 1
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel88.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel88.TabIndex = 63
        '
        'ButtonX50
        '
        Me.ButtonX50.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX50.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX50.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX50.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX50.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX50.Name = "ButtonX50"
        Me.ButtonX50.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX50.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX50.Symbol = ChrW(&HF127)
        Me.ButtonX50.SymbolColor = System.Drawing.Color.White
        Me.ButtonX50.SymbolSize = 14.0!
        Me.ButtonX50.TabIndex = 12
        Me.ButtonX50.Text = "Unlink"
        Me.ButtonX50.TextColor = System.Drawing.Color.White
        '
        'PanelEx46
        '
        Me.PanelEx46.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx46.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx46.Controls.Add(Me.TableLayoutPanel36)
        Me.PanelEx46.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx46.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx46.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx46.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx46.Name = "PanelEx46"
        Me.PanelEx46.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx46.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx46.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx46.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx46.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx46.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx46.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx46.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx46.Style.GradientAngle = 90
        Me.PanelEx46.TabIndex = 5
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX24, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.system1lm, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.master1l, 2, 0)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 1
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel36.TabIndex = 0
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX24.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.ForeColor = System.Drawing.Color.Black
        Me.LabelX24.Location = New System.Drawing.Point(5, 0)
        Me.LabelX24.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(69, 28)
        Me.LabelX24.TabIndex = 62
        Me.LabelX24.Text = "Linked >>"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system1lm
        '
        Me.system1lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system1lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system1lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system1lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system1lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system1lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system1lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1lm.ForeColor = System.Drawing.Color.Black
        Me.system1lm.Location = New System.Drawing.Point(0, 0)
        Me.system1lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system1lm.Name = "system1lm"
        Me.system1lm.Size = New System.Drawing.Size(4, 28)
        Me.system1lm.TabIndex = 0
        Me.system1lm.Text = "System 1"
        Me.system1lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master1l
        '
        Me.master1l.BackColor = System.Drawing.Color.Transparent
        Me.master1l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master1l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master1l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master1l.Location = New System.Drawing.Point(78, 3)
        Me.master1l.Name = "master1l"
        Me.master1l.Size = New System.Drawing.Size(69, 22)
        Me.master1l.TabIndex = 1
        Me.master1l.Text = "System1"
        '
        'back2
        '
        Me.back2.CanvasColor = System.Drawing.SystemColors.Control
        Me.back2.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.back2.Controls.Add(Me.TableLayoutPanel42)
        Me.back2.DisabledBackColor = System.Drawing.Color.Empty
        Me.back2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.back2.Location = New System.Drawing.Point(0, 0)
        Me.back2.Margin = New System.Windows.Forms.Padding(0)
        Me.back2.Name = "back2"
        Me.back2.Padding = New System.Windows.Forms.Padding(1)
        Me.back2.Size = New System.Drawing.Size(1000, 85)
        Me.back2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.back2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.back2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.back2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.back2.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.back2.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.back2.Style.GradientAngle = 90
        Me.back2.StyleMouseDown.BackColor2.Color = System.Drawing.Color.White
        Me.back2.TabIndex = 1
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 4
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.PanelEx32, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.PanelEx31, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.PanelEx30, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.PanelEx29, 0, 0)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel42.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(998, 83)
        Me.TableLayoutPanel42.TabIndex = 52
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx29.Controls.Add(Me.NonFlickerSplitContainer5)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(249, 0)
        Me.PanelEx29.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx29.Size = New System.Drawing.Size(249, 83)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 68
        '
        'NonFlickerSplitContainer5
        '
        Me.NonFlickerSplitContainer5.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer5.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.NonFlickerSplitContainer5.Name = "NonFlickerSplitContainer5"
        Me.NonFlickerSplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.NonFlickerSplitContainer5.Panel1.Controls.Add(Me.singlepanel5)
        Me.NonFlickerSplitContainer5.Panel2.Controls.Add(Me.PanelEx94)
        Me.NonFlickerSplitContainer5.Panel2Collapsed = True
        Me.NonFlickerSplitContainer5.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer5.SplitterDistance = 41
        Me.NonFlickerSplitContainer5.SplitterIncrement = 100
        Me.NonFlickerSplitContainer5.SplitterWidth = 1
        Me.NonFlickerSplitContainer5.TabIndex = 78
        '
        'singlepanel5
        '
        Me.singlepanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.singlepanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.singlepanel5.Controls.Add(Me.TableLayoutPanel69)
        Me.singlepanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.singlepanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel5.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel5.Name = "singlepanel5"
        Me.singlepanel5.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.singlepanel5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.singlepanel5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.singlepanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.singlepanel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.singlepanel5.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.singlepanel5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.singlepanel5.Style.GradientAngle = 90
        Me.singlepanel5.TabIndex = 66
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.ColumnCount = 1
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.TableLayoutPanel70, 0, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.PanelEx77, 0, 1)
        Me.TableLayoutPanel69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel69.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 2
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(248, 83)
        Me.TableLayoutPanel69.TabIndex = 64
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.ColumnCount = 2
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.PanelEx75, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.PanelEx76, 0, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.PanelEx8, 1, 0)
        Me.TableLayoutPanel70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel70.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 2
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel70.TabIndex = 63
        '
        'PanelEx75
        '
        Me.PanelEx75.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx75.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx75.Controls.Add(Me.TableLayoutPanel71)
        Me.PanelEx75.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx75.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx75.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx75.Name = "PanelEx75"
        Me.PanelEx75.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx75.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx75.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx75.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx75.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx75.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx75.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx75.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx75.Style.GradientAngle = 90
        Me.PanelEx75.TabIndex = 1
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.ColumnCount = 2
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.system5l, 0, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.switch5, 1, 0)
        Me.TableLayoutPanel71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel71.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 1
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel71.TabIndex = 0
        '
        'switch5
        '
        Me.switch5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch5.Location = New System.Drawing.Point(77, 3)
        Me.switch5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch5.Name = "switch5"
        Me.switch5.Size = New System.Drawing.Size(56, 22)
        Me.switch5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.switch5.TabIndex = 1
        '
        'system5l
        '
        Me.system5l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system5l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system5l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system5l.BackgroundStyle.BorderBottomWidth = 1
        Me.system5l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system5l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system5l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5l.ForeColor = System.Drawing.Color.Black
        Me.system5l.Location = New System.Drawing.Point(0, 0)
        Me.system5l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system5l.Name = "system5l"
        Me.system5l.Size = New System.Drawing.Size(74, 28)
        Me.system5l.TabIndex = 0
        Me.system5l.Text = "System 5"
        Me.system5l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx76
        '
        Me.PanelEx76.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx76.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx76.Controls.Add(Me.TableLayoutPanel35)
        Me.PanelEx76.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx76.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx76.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx76.Name = "PanelEx76"
        Me.PanelEx76.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx76.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx76.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx76.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx76.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx76.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx76.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx76.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx76.Style.GradientAngle = 90
        Me.PanelEx76.TabIndex = 2
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 2
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.LabelX17, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.system5status, 1, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel35.TabIndex = 9
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(0, 0)
        Me.LabelX17.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.PaddingLeft = 2
        Me.LabelX17.Size = New System.Drawing.Size(46, 31)
        Me.LabelX17.TabIndex = 0
        Me.LabelX17.Text = "Status :"
        '
        'system5status
        '
        Me.system5status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system5status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system5status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5status.Location = New System.Drawing.Point(46, 1)
        Me.system5status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system5status.Name = "system5status"
        Me.system5status.PaddingLeft = 2
        Me.system5status.Size = New System.Drawing.Size(88, 29)
        Me.system5status.TabIndex = 1
        Me.system5status.Text = "OFF"
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx8.Controls.Add(Me.TableLayoutPanel23)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx8.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel70.SetRowSpan(Me.PanelEx8, 2)
        Me.PanelEx8.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 71
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 1
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.ButtonX16, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.system5button, 0, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel23.TabIndex = 0
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX16.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX16.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX16.Symbol = "59576"
        Me.ButtonX16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX16.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX16.SymbolSize = 17.0!
        Me.ButtonX16.TabIndex = 0
        Me.ButtonX16.Text = "Series && Settings"
        '
        'system5button
        '
        Me.system5button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system5button.BackgroundImage = CType(resources.GetObject("system5button.BackgroundImage"), System.Drawing.Image)
        Me.system5button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system5button.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.system5button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system5button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5button.Location = New System.Drawing.Point(1, 1)
        Me.system5button.Margin = New System.Windows.Forms.Padding(1)
        Me.system5button.Name = "system5button"
        Me.system5button.ShowSubItems = False
        Me.system5button.Size = New System.Drawing.Size(108, 23)
        Me.system5button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.system5button.TabIndex = 1
        Me.system5button.Text = "Level/Perc."
        Me.system5button.TextColor = System.Drawing.Color.White
        '
        'PanelEx77
        '
        Me.PanelEx77.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx77.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx77.Controls.Add(Me.TableLayoutPanel39)
        Me.PanelEx77.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx77.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx77.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx77.Name = "PanelEx77"
        Me.PanelEx77.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx77.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx77.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx77.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx77.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx77.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx77.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx77.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx77.Style.GradientAngle = 90
        Me.PanelEx77.TabIndex = 1
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel39.ColumnCount = 3
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.PanelEx25, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.system5next, 2, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.LabelX19, 1, 0)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 1
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel39.TabIndex = 11
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx25.Controls.Add(Me.l5)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx25.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 100
        '
        'l5
        '
        Me.l5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l5.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.l5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l5.Location = New System.Drawing.Point(0, 0)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(32, 22)
        Me.l5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.l5.Symbol = ChrW(&HF0C1)
        Me.l5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l5.SymbolSize = 15.0!
        Me.l5.TabIndex = 12
        '
        'system5next
        '
        Me.system5next.BackColor = System.Drawing.Color.Transparent
        Me.system5next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system5next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system5next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system5next.Location = New System.Drawing.Point(120, 0)
        Me.system5next.Margin = New System.Windows.Forms.Padding(0)
        Me.system5next.Name = "system5next"
        Me.system5next.PaddingLeft = 3
        Me.system5next.Size = New System.Drawing.Size(128, 24)
        Me.system5next.TabIndex = 13
        Me.system5next.Text = "Pending Result"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(35, 0)
        Me.LabelX19.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(85, 24)
        Me.LabelX19.TabIndex = 11
        Me.LabelX19.Text = "Next Stake:"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx94
        '
        Me.PanelEx94.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx94.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx94.Controls.Add(Me.TableLayoutPanel54)
        Me.PanelEx94.Controls.Add(Me.PanelEx98)
        Me.PanelEx94.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx94.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx94.Name = "PanelEx94"
        Me.PanelEx94.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx94.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx94.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx94.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx94.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx94.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx94.Style.GradientAngle = 90
        Me.PanelEx94.TabIndex = 4
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.ColumnCount = 2
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx95, 1, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx96, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx97, 0, 1)
        Me.TableLayoutPanel54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 2
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel54.TabIndex = 128
        '
        'PanelEx95
        '
        Me.PanelEx95.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx95.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx95.Controls.Add(Me.ButtonX56)
        Me.PanelEx95.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx95.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx95.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx95.Name = "PanelEx95"
        Me.PanelEx95.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx95.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx95.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx95.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx95.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx95.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx95.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx95.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx95.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx95.Style.GradientAngle = 90
        Me.PanelEx95.TabIndex = 127
        '
        'ButtonX56
        '
        Me.ButtonX56.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX56.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX56.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX56.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX56.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX56.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX56.Name = "ButtonX56"
        Me.ButtonX56.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX56.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX56.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX56.Symbol = ChrW(&HF14A)
        Me.ButtonX56.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX56.SymbolSize = 15.0!
        Me.ButtonX56.TabIndex = 0
        Me.ButtonX56.Text = "Selections"
        '
        'PanelEx96
        '
        Me.PanelEx96.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx96.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx96.Controls.Add(Me.TableLayoutPanel56)
        Me.PanelEx96.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx96.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx96.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx96.Name = "PanelEx96"
        Me.PanelEx96.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx96.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx96.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx96.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx96.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx96.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx96.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx96.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx96.Style.GradientAngle = 90
        Me.PanelEx96.TabIndex = 123
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.ColumnCount = 2
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel56.Controls.Add(Me.LabelX45, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.master5s, 1, 0)
        Me.TableLayoutPanel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel56.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 1
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel56.TabIndex = 9
        '
        'LabelX45
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(0, 0)
        Me.LabelX45.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.PaddingLeft = 2
        Me.LabelX45.Size = New System.Drawing.Size(46, 1)
        Me.LabelX45.TabIndex = 0
        Me.LabelX45.Text = "Status :"
        '
        'master5s
        '
        Me.master5s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master5s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master5s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master5s.Location = New System.Drawing.Point(51, 5)
        Me.master5s.Margin = New System.Windows.Forms.Padding(5)
        Me.master5s.Name = "master5s"
        Me.master5s.PaddingLeft = 2
    End Sub

End Class
