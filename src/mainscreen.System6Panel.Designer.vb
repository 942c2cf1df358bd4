Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        '
        'master5s
        '
        Me.master5s.Size = New System.Drawing.Size(19, 1)
        Me.master5s.TabIndex = 1
        Me.master5s.Text = "OFF"
        '
        'PanelEx97
        '
        Me.PanelEx97.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx97.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel54.SetColumnSpan(Me.PanelEx97, 2)
        Me.PanelEx97.Controls.Add(Me.TableLayoutPanel95)
        Me.PanelEx97.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx97.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx97.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx97.Name = "PanelEx97"
        Me.PanelEx97.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx97.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx97.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx97.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx97.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx97.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx97.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx97.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx97.Style.GradientAngle = 90
        Me.PanelEx97.TabIndex = 116
        '
        'TableLayoutPanel95
        '
        Me.TableLayoutPanel95.ColumnCount = 2
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.Controls.Add(Me.ButtonX38, 0, 0)
        Me.TableLayoutPanel95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel95.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel95.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel95.Name = "TableLayoutPanel95"
        Me.TableLayoutPanel95.RowCount = 1
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel95.TabIndex = 69
        '
        'ButtonX38
        '
        Me.ButtonX38.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX38.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX38.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX38.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX38.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX38.Name = "ButtonX38"
        Me.ButtonX38.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX38.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX38.Symbol = ChrW(&HF127)
        Me.ButtonX38.SymbolColor = System.Drawing.Color.White
        Me.ButtonX38.SymbolSize = 14.0!
        Me.ButtonX38.TabIndex = 12
        Me.ButtonX38.Text = "Unlink"
        Me.ButtonX38.TextColor = System.Drawing.Color.White
        '
        'PanelEx98
        '
        Me.PanelEx98.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx98.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx98.Controls.Add(Me.TableLayoutPanel57)
        Me.PanelEx98.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx98.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx98.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx98.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx98.Name = "PanelEx98"
        Me.PanelEx98.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx98.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx98.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx98.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx98.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx98.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx98.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx98.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx98.Style.GradientAngle = 90
        Me.PanelEx98.TabIndex = 5
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.ColumnCount = 3
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX48, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.system5lm, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.master5l, 2, 0)
        Me.TableLayoutPanel57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel57.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 1
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel57.TabIndex = 0
        '
        'LabelX48
        '
        '
        '
        '
        Me.LabelX48.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX48.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Black
        Me.LabelX48.Location = New System.Drawing.Point(5, 0)
        Me.LabelX48.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX48, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.LabelX48.TabIndex = 62
        Me.LabelX48.Text = "Linked >>"
        Me.LabelX48.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system5lm
        '
        '
        '
        '
        Me.system5lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system5lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system5lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system5lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system5lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system5lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system5lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5lm.ForeColor = System.Drawing.Color.Black
        Me.system5lm.Location = New System.Drawing.Point(0, 0)
        Me.system5lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system5lm.Name = "system5lm"
        Me.system5lm.Size = New System.Drawing.Size(4, 28)
        Me.system5lm.TabIndex = 0
        Me.system5lm.Text = "System 5"
        Me.system5lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master5l
        '
        Me.master5l.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.master5l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master5l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master5l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master5l.Location = New System.Drawing.Point(78, 3)
        Me.master5l.Name = "master5l"
        Me.master5l.Size = New System.Drawing.Size(69, 22)
        Me.master5l.TabIndex = 1
        Me.master5l.Text = "System5"
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx30.Controls.Add(Me.NonFlickerSplitContainer6)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(249, 0)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx30.Size = New System.Drawing.Size(249, 83)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 68
        '
        'NonFlickerSplitContainer6
        '
        Me.NonFlickerSplitContainer6.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer6.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.NonFlickerSplitContainer6.Name = "NonFlickerSplitContainer6"
        Me.NonFlickerSplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer6.Panel1
        '
        Me.NonFlickerSplitContainer6.Panel1.Controls.Add(Me.singlepanel6)
        '
        'NonFlickerSplitContainer6.Panel2
        '
        Me.NonFlickerSplitContainer6.Panel2.Controls.Add(Me.PanelEx99)
        Me.NonFlickerSplitContainer6.Panel2Collapsed = True
        Me.NonFlickerSplitContainer6.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer6.SplitterDistance = 41
        Me.NonFlickerSplitContainer6.SplitterIncrement = 100
        Me.NonFlickerSplitContainer6.SplitterWidth = 1
        Me.NonFlickerSplitContainer6.TabIndex = 78
        '
        'singlepanel6
        '
        Me.singlepanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.singlepanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.singlepanel6.Controls.Add(Me.TableLayoutPanel72)
        Me.singlepanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.singlepanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel6.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel6.Name = "singlepanel6"
        Me.singlepanel6.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.singlepanel6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.singlepanel6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.singlepanel6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.singlepanel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.singlepanel6.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.singlepanel6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.singlepanel6.Style.GradientAngle = 90
        Me.singlepanel6.TabIndex = 66
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.ColumnCount = 1
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel73, 0, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.PanelEx81, 0, 1)
        Me.TableLayoutPanel72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel72.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel72.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        Me.TableLayoutPanel72.RowCount = 2
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel72.Size = New System.Drawing.Size(248, 83)
        Me.TableLayoutPanel72.TabIndex = 64
        '
        'TableLayoutPanel73
        '
        Me.TableLayoutPanel73.ColumnCount = 2
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel73.Controls.Add(Me.PanelEx79, 0, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.PanelEx80, 0, 1)
        Me.TableLayoutPanel73.Controls.Add(Me.PanelEx9, 1, 0)
        Me.TableLayoutPanel73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel73.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel73.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel73.Name = "TableLayoutPanel73"
        Me.TableLayoutPanel73.RowCount = 2
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel73.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel73.TabIndex = 63
        '
        'PanelEx79
        '
        Me.PanelEx79.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx79.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx79.Controls.Add(Me.TableLayoutPanel74)
        Me.PanelEx79.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx79.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx79.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx79.Name = "PanelEx79"
        Me.PanelEx79.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx79.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx79.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx79.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx79.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx79.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx79.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx79.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx79.Style.GradientAngle = 90
        Me.PanelEx79.TabIndex = 1
        '
        'TableLayoutPanel74
        '
        Me.TableLayoutPanel74.ColumnCount = 2
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel74.Controls.Add(Me.system6l, 0, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.switch6, 1, 0)
        Me.TableLayoutPanel74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel74.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel74.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel74.Name = "TableLayoutPanel74"
        Me.TableLayoutPanel74.RowCount = 1
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel74.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel74.TabIndex = 0
        '
        'system6l
        '
        '
        '
        '
        Me.system6l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system6l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system6l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system6l.BackgroundStyle.BorderBottomWidth = 1
        Me.system6l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system6l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system6l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system6l.ForeColor = System.Drawing.Color.Black
        Me.system6l.Location = New System.Drawing.Point(0, 0)
        Me.system6l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system6l.Name = "system6l"
        Me.system6l.Size = New System.Drawing.Size(74, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system6l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.system6l.TabIndex = 0
        Me.system6l.Text = "System 6"
        Me.system6l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'switch6
        '
        '
        '
        '
        Me.switch6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch6.Location = New System.Drawing.Point(77, 3)
        Me.switch6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch6.Name = "switch6"
        Me.switch6.Size = New System.Drawing.Size(56, 22)
        Me.switch6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.switch6.TabIndex = 1
        '
        'PanelEx80
        '
        Me.PanelEx80.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx80.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx80.Controls.Add(Me.TableLayoutPanel50)
        Me.PanelEx80.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx80.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx80.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx80.Name = "PanelEx80"
        Me.PanelEx80.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx80.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx80.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx80.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx80.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx80.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx80.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx80.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx80.Style.GradientAngle = 90
        Me.PanelEx80.TabIndex = 2
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.ColumnCount = 2
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel50.Controls.Add(Me.LabelX41, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.system6status, 1, 0)
        Me.TableLayoutPanel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel50.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 1
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel50.TabIndex = 9
        '
        'LabelX41
        '
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.ForeColor = System.Drawing.Color.Black
        Me.LabelX41.Location = New System.Drawing.Point(0, 0)
        Me.LabelX41.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.PaddingLeft = 2
        Me.LabelX41.Size = New System.Drawing.Size(46, 31)
        Me.LabelX41.TabIndex = 0
        Me.LabelX41.Text = "Status :"
        '
        'system6status
        '
        '
        '
        '
        Me.system6status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system6status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system6status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system6status.Location = New System.Drawing.Point(46, 1)
        Me.system6status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system6status.Name = "system6status"
        Me.system6status.PaddingLeft = 2
        Me.system6status.Size = New System.Drawing.Size(88, 29)
        Me.system6status.TabIndex = 1
        Me.system6status.Text = "OFF"
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx9.Controls.Add(Me.TableLayoutPanel25)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel73.SetRowSpan(Me.PanelEx9, 2)
        Me.PanelEx9.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 71
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 1
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.ButtonX18, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.system6button, 0, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel25.TabIndex = 0
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX18.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX18.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX18.Symbol = "59576"
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX18.SymbolSize = 17.0!
        Me.ButtonX18.TabIndex = 0
        Me.ButtonX18.Text = "Series && Settings"
        '
        'system6button
        '
        Me.system6button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system6button.BackgroundImage = CType(resources.GetObject("system6button.BackgroundImage"), System.Drawing.Image)
        Me.system6button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system6button.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.system6button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system6button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system6button.Location = New System.Drawing.Point(1, 1)
        Me.system6button.Margin = New System.Windows.Forms.Padding(1)
        Me.system6button.Name = "system6button"
        Me.system6button.ShowSubItems = False
        Me.system6button.Size = New System.Drawing.Size(108, 23)
        Me.system6button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.system6button.TabIndex = 1
        Me.system6button.Text = "Level/Perc."
        Me.system6button.TextColor = System.Drawing.Color.White
        '
        'PanelEx81
        '
        Me.PanelEx81.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx81.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx81.Controls.Add(Me.TableLayoutPanel51)
        Me.PanelEx81.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx81.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx81.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx81.Name = "PanelEx81"
        Me.PanelEx81.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx81.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx81.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx81.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx81.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx81.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx81.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx81.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx81.Style.GradientAngle = 90
        Me.PanelEx81.TabIndex = 1
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel51.ColumnCount = 3
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.PanelEx24, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.system6next, 2, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.LabelX44, 1, 0)
        Me.TableLayoutPanel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel51.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 1
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel51.TabIndex = 11
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx24.Controls.Add(Me.l6)
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx24.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 100
        '
        'l6
        '
        Me.l6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l6.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.l6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l6.Location = New System.Drawing.Point(0, 0)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(32, 22)
        Me.l6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.l6.Symbol = ChrW(&HF0C1)
        Me.l6.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l6.SymbolSize = 15.0!
        Me.l6.TabIndex = 12
        '
        'system6next
        '
        Me.system6next.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.system6next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system6next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system6next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system6next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system6next.Location = New System.Drawing.Point(120, 0)
        Me.system6next.Margin = New System.Windows.Forms.Padding(0)
        Me.system6next.Name = "system6next"
        Me.system6next.PaddingLeft = 3
        Me.system6next.Size = New System.Drawing.Size(128, 24)
        Me.system6next.TabIndex = 13
        Me.system6next.Text = "Pending Result"
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(35, 0)
        Me.LabelX44.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(85, 24)
        Me.LabelX44.TabIndex = 11
        Me.LabelX44.Text = "Next Stake:"
        Me.LabelX44.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx99
        '
        Me.PanelEx99.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx99.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx99.Controls.Add(Me.TableLayoutPanel58)
        Me.PanelEx99.Controls.Add(Me.PanelEx103)
        Me.PanelEx99.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx99.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx99.Name = "PanelEx99"
        Me.PanelEx99.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx99.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx99.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx99.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx99.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx99.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx99.Style.GradientAngle = 90
        Me.PanelEx99.TabIndex = 4
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.ColumnCount = 2
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel58.Controls.Add(Me.PanelEx100, 1, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.PanelEx101, 0, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.PanelEx102, 0, 1)
        Me.TableLayoutPanel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel58.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        Me.TableLayoutPanel58.RowCount = 2
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel58.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel58.TabIndex = 128
        '
        'PanelEx100
        '
        Me.PanelEx100.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx100.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx100.Controls.Add(Me.ButtonX58)
        Me.PanelEx100.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx100.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx100.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx100.Name = "PanelEx100"
        Me.PanelEx100.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx100.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx100.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx100.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx100.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx100.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx100.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx100.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx100.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx100.Style.GradientAngle = 90
        Me.PanelEx100.TabIndex = 127
        '
        'ButtonX58
        '
        Me.ButtonX58.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX58.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX58.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX58.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX58.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX58.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX58.Name = "ButtonX58"
        Me.ButtonX58.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX58.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX58.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX58.Symbol = ChrW(&HF14A)
        Me.ButtonX58.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX58.SymbolSize = 15.0!
        Me.ButtonX58.TabIndex = 0
        Me.ButtonX58.Text = "Selections"
        '
        'PanelEx101
        '
        Me.PanelEx101.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx101.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx101.Controls.Add(Me.TableLayoutPanel59)
        Me.PanelEx101.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx101.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx101.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx101.Name = "PanelEx101"
        Me.PanelEx101.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx101.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx101.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx101.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx101.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx101.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx101.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx101.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx101.Style.GradientAngle = 90
        Me.PanelEx101.TabIndex = 123
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.ColumnCount = 2
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel59.Controls.Add(Me.LabelX52, 0, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.master6s, 1, 0)
        Me.TableLayoutPanel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel59.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel59.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        Me.TableLayoutPanel59.RowCount = 1
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel59.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel59.TabIndex = 9
        '
        'LabelX52
        '
        '
        '
        '
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX52.ForeColor = System.Drawing.Color.Black
        Me.LabelX52.Location = New System.Drawing.Point(0, 0)
        Me.LabelX52.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.PaddingLeft = 2
        Me.LabelX52.Size = New System.Drawing.Size(46, 1)
        Me.LabelX52.TabIndex = 0
        Me.LabelX52.Text = "Status :"
        '
        'master6s
        '
        '
        '
        '
        Me.master6s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master6s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master6s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master6s.Location = New System.Drawing.Point(51, 5)
        Me.master6s.Margin = New System.Windows.Forms.Padding(5)
        Me.master6s.Name = "master6s"
        Me.master6s.PaddingLeft = 2
        Me.master6s.Size = New System.Drawing.Size(19, 1)
        Me.master6s.TabIndex = 1
        Me.master6s.Text = "OFF"
        '
        'PanelEx102
        '
        Me.PanelEx102.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx102.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel58.SetColumnSpan(Me.PanelEx102, 2)
        Me.PanelEx102.Controls.Add(Me.TableLayoutPanel94)
        Me.PanelEx102.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx102.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx102.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx102.Name = "PanelEx102"
        Me.PanelEx102.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx102.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx102.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx102.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx102.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx102.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx102.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx102.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx102.Style.GradientAngle = 90
        Me.PanelEx102.TabIndex = 116
        '
        'TableLayoutPanel94
        '
        Me.TableLayoutPanel94.ColumnCount = 2
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel94.Controls.Add(Me.ButtonX39, 0, 0)
        Me.TableLayoutPanel94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel94.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel94.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel94.Name = "TableLayoutPanel94"
        Me.TableLayoutPanel94.RowCount = 1
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel94.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel94.TabIndex = 68
        '
        'ButtonX39
        '
        Me.ButtonX39.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX39.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX39.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX39.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX39.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX39.Name = "ButtonX39"
        Me.ButtonX39.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX39.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX39.Symbol = ChrW(&HF127)
        Me.ButtonX39.SymbolColor = System.Drawing.Color.White
        Me.ButtonX39.SymbolSize = 14.0!
        Me.ButtonX39.TabIndex = 12
        Me.ButtonX39.Text = "Unlink"
        Me.ButtonX39.TextColor = System.Drawing.Color.White
        '
        'PanelEx103
        '
        Me.PanelEx103.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx103.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx103.Controls.Add(Me.TableLayoutPanel81)
        Me.PanelEx103.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx103.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx103.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx103.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx103.Name = "PanelEx103"
        Me.PanelEx103.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx103.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx103.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx103.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx103.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx103.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx103.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx103.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx103.Style.GradientAngle = 90
        Me.PanelEx103.TabIndex = 5
        '
        'TableLayoutPanel81
        '
        Me.TableLayoutPanel81.ColumnCount = 3
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel81.Controls.Add(Me.LabelX55, 1, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.system6lm, 0, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.master6l, 2, 0)
        Me.TableLayoutPanel81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel81.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel81.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel81.Name = "TableLayoutPanel81"
        Me.TableLayoutPanel81.RowCount = 1
        Me.TableLayoutPanel81.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel81.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel81.TabIndex = 0
        '
        'LabelX55
        '
        '
        '
        '
        Me.LabelX55.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX55.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX55.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX55.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX55.ForeColor = System.Drawing.Color.Black
        Me.LabelX55.Location = New System.Drawing.Point(5, 0)
        Me.LabelX55.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX55, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.LabelX55.TabIndex = 62
        Me.LabelX55.Text = "Linked >>"
        Me.LabelX55.TextAlignment = System.Drawing.StringAlignment.Center
    End Sub

End Class
