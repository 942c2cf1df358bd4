Partial Class masterselections
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        autofavrankv2.Location = New System.Drawing.Point(299, 10)
        autofavrankv2.Margin = New System.Windows.Forms.Padding(1, 10, 1, 5)
        autofavrankv2.MaxValue = 100
        autofavrankv2.MinValue = 1
        autofavrankv2.Name = "autofavrankv2"
        autofavrankv2.ShowUpDown = True
        autofavrankv2.Size = New System.Drawing.Size(48, 26)
        autofavrankv2.TabIndex = 520
        autofavrankv2.Value = 1
        '
        'autofavopv2
        '
        autofavopv2.Dock = System.Windows.Forms.DockStyle.Fill
        autofavopv2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autofavopv2.FormattingEnabled = True
        autofavopv2.Items.AddRange(New Object() {"=", "<=", ">="})
        autofavopv2.Location = New System.Drawing.Point(250, 10)
        autofavopv2.Margin = New System.Windows.Forms.Padding(2, 10, 5, 5)
        autofavopv2.Name = "autofavopv2"
        autofavopv2.Size = New System.Drawing.Size(43, 26)
        autofavopv2.TabIndex = 520
        autofavopv2.Text = "="
        '
        'autofavrankv
        '
        autofavrankv.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        autofavrankv.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        autofavrankv.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        autofavrankv.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        autofavrankv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autofavrankv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autofavrankv.Dock = System.Windows.Forms.DockStyle.Fill
        autofavrankv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autofavrankv.Location = New System.Drawing.Point(189, 10)
        autofavrankv.Margin = New System.Windows.Forms.Padding(1, 10, 1, 5)
        autofavrankv.MaxValue = 100
        autofavrankv.MinValue = 1
        autofavrankv.Name = "autofavrankv"
        autofavrankv.ShowUpDown = True
        autofavrankv.Size = New System.Drawing.Size(48, 26)
        autofavrankv.TabIndex = 514
        autofavrankv.Value = 1
        '
        'LabelX93
        '
        LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX93.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX93.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX93.Location = New System.Drawing.Point(3, 3)
        LabelX93.Name = "LabelX93"
        LabelX93.Size = New System.Drawing.Size(132, 34)
        LabelX93.TabIndex = 511
        LabelX93.Text = "Win Market Favourite Ranking :"
        LabelX93.WordWrap = True
        '
        'autofavopv
        '
        autofavopv.Dock = System.Windows.Forms.DockStyle.Fill
        autofavopv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autofavopv.FormattingEnabled = True
        autofavopv.Items.AddRange(New Object() {"=", "<=", ">="})
        autofavopv.Location = New System.Drawing.Point(140, 10)
        autofavopv.Margin = New System.Windows.Forms.Padding(2, 10, 5, 5)
        autofavopv.Name = "autofavopv"
        autofavopv.Size = New System.Drawing.Size(43, 26)
        autofavopv.TabIndex = 507
        autofavopv.Text = "="
        '
        'PanelEx120
        '
        PanelEx120.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx120.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel62.SetColumnSpan(PanelEx120, 3)
        PanelEx120.Controls.Add(LabelX94)
        PanelEx120.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx120.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx120.Location = New System.Drawing.Point(0, 0)
        PanelEx120.Margin = New System.Windows.Forms.Padding(0)
        PanelEx120.Name = "PanelEx120"
        PanelEx120.Size = New System.Drawing.Size(350, 25)
        PanelEx120.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx120.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        PanelEx120.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        PanelEx120.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx120.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx120.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx120.Style.GradientAngle = 90
        PanelEx120.TabIndex = 0
        '
        'LabelX94
        '
        LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX94.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX94.ForeColor = System.Drawing.Color.White
        LabelX94.Location = New System.Drawing.Point(0, 0)
        LabelX94.Name = "LabelX94"
        LabelX94.PaddingLeft = 5
        LabelX94.Size = New System.Drawing.Size(350, 25)
        LabelX94.TabIndex = 0
        LabelX94.Text = "Master Favourite Ranking"
        '
        'PanelEx121
        '
        PanelEx121.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx121.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx121.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx121.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx121.Location = New System.Drawing.Point(0, 25)
        PanelEx121.Margin = New System.Windows.Forms.Padding(0)
        PanelEx121.Name = "PanelEx121"
        PanelEx121.Size = New System.Drawing.Size(1, 40)
        PanelEx121.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx121.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx121.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx121.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx121.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx121.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx121.Style.GradientAngle = 90
        PanelEx121.TabIndex = 1
        '
        'PanelEx122
        '
        PanelEx122.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx122.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx122.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx122.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx122.Location = New System.Drawing.Point(349, 25)
        PanelEx122.Margin = New System.Windows.Forms.Padding(0)
        PanelEx122.Name = "PanelEx122"
        PanelEx122.Size = New System.Drawing.Size(1, 40)
        PanelEx122.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx122.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx122.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx122.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx122.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx122.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx122.Style.GradientAngle = 90
        PanelEx122.TabIndex = 2
        '
        'PanelEx145
        '
        PanelEx145.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx145.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx145.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx145.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx145.Location = New System.Drawing.Point(1, 65)
        PanelEx145.Margin = New System.Windows.Forms.Padding(0)
        PanelEx145.Name = "PanelEx145"
        PanelEx145.Size = New System.Drawing.Size(348, 1)
        PanelEx145.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx145.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx145.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx145.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx145.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx145.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx145.Style.GradientAngle = 90
        PanelEx145.TabIndex = 3
        '
        'TableLayoutPanel60
        '
        TableLayoutPanel60.ColumnCount = 3
        TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel60.Controls.Add(Panel45, 1, 1)
        TableLayoutPanel60.Controls.Add(PanelEx115, 0, 0)
        TableLayoutPanel60.Controls.Add(PanelEx116, 0, 1)
        TableLayoutPanel60.Controls.Add(PanelEx117, 2, 1)
        TableLayoutPanel60.Controls.Add(PanelEx118, 1, 2)
        TableLayoutPanel60.Location = New System.Drawing.Point(5, 95)
        TableLayoutPanel60.Name = "TableLayoutPanel60"
        TableLayoutPanel60.RowCount = 3
        TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel60.Size = New System.Drawing.Size(418, 137)
        TableLayoutPanel60.TabIndex = 517
        '
        'Panel45
        '
        Panel45.BackColor = System.Drawing.Color.White
        Panel45.Controls.Add(TableLayoutPanel27)
        Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Panel45.Location = New System.Drawing.Point(1, 25)
        Panel45.Margin = New System.Windows.Forms.Padding(0)
        Panel45.Name = "Panel45"
        Panel45.Size = New System.Drawing.Size(416, 111)
        Panel45.TabIndex = 0
        '
        'TableLayoutPanel27
        '
        TableLayoutPanel27.ColumnCount = 3
        TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel27.Controls.Add(automaxextra, 2, 3)
        TableLayoutPanel27.Controls.Add(automaxplace, 2, 2)
        TableLayoutPanel27.Controls.Add(automaxwin, 2, 1)
        TableLayoutPanel27.Controls.Add(autominwin, 1, 1)
        TableLayoutPanel27.Controls.Add(autominextra, 1, 3)
        TableLayoutPanel27.Controls.Add(autominplace, 1, 2)
        TableLayoutPanel27.Controls.Add(LabelX35, 0, 0)
        TableLayoutPanel27.Controls.Add(LabelX36, 2, 0)
        TableLayoutPanel27.Controls.Add(LabelX37, 1, 0)
        TableLayoutPanel27.Controls.Add(LabelX38, 0, 1)
        TableLayoutPanel27.Controls.Add(LabelX40, 0, 2)
        TableLayoutPanel27.Controls.Add(LabelX41, 0, 3)
        TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel27.Name = "TableLayoutPanel27"
        TableLayoutPanel27.RowCount = 4
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel27.Size = New System.Drawing.Size(416, 111)
        TableLayoutPanel27.TabIndex = 514
        '
        'automaxextra
        '
        automaxextra.BackgroundStyle.Class = "DateTimeInputBackground"
        automaxextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        automaxextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        automaxextra.Dock = System.Windows.Forms.DockStyle.Fill
        automaxextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        automaxextra.Increment = 0.01R
        automaxextra.Location = New System.Drawing.Point(255, 82)
        automaxextra.Margin = New System.Windows.Forms.Padding(2)
        automaxextra.MaxValue = 1000.0R
        automaxextra.MinValue = 1.0R
        automaxextra.Name = "automaxextra"
        automaxextra.ShowUpDown = True
        automaxextra.Size = New System.Drawing.Size(159, 25)
        automaxextra.TabIndex = 516
        automaxextra.Value = 1000.0R
        '
        'automaxplace
        '
        automaxplace.BackgroundStyle.Class = "DateTimeInputBackground"
        automaxplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        automaxplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        automaxplace.Dock = System.Windows.Forms.DockStyle.Fill
        automaxplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        automaxplace.Increment = 0.01R
        automaxplace.Location = New System.Drawing.Point(255, 52)
        automaxplace.Margin = New System.Windows.Forms.Padding(2)
        automaxplace.MaxValue = 1000.0R
        automaxplace.MinValue = 1.0R
        automaxplace.Name = "automaxplace"
        automaxplace.ShowUpDown = True
        automaxplace.Size = New System.Drawing.Size(159, 25)
        automaxplace.TabIndex = 516
        automaxplace.Value = 1000.0R
        '
        'automaxwin
        '
        automaxwin.BackgroundStyle.Class = "DateTimeInputBackground"
        automaxwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        automaxwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        automaxwin.Dock = System.Windows.Forms.DockStyle.Fill
        automaxwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        automaxwin.Increment = 0.01R
        automaxwin.Location = New System.Drawing.Point(255, 22)
        automaxwin.Margin = New System.Windows.Forms.Padding(2)
        automaxwin.MaxValue = 1000.0R
        automaxwin.MinValue = 1.0R
        automaxwin.Name = "automaxwin"
        automaxwin.ShowUpDown = True
        automaxwin.Size = New System.Drawing.Size(159, 25)
        automaxwin.TabIndex = 515
        automaxwin.Value = 1000.0R
        '
        'autominwin
        '
        autominwin.BackgroundStyle.Class = "DateTimeInputBackground"
        autominwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autominwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autominwin.Dock = System.Windows.Forms.DockStyle.Fill
        autominwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autominwin.Increment = 0.01R
        autominwin.Location = New System.Drawing.Point(92, 22)
        autominwin.Margin = New System.Windows.Forms.Padding(2)
        autominwin.MaxValue = 1000.0R
        autominwin.MinValue = 1.0R
        autominwin.Name = "autominwin"
        autominwin.ShowUpDown = True
        autominwin.Size = New System.Drawing.Size(159, 25)
        autominwin.TabIndex = 516
        autominwin.Value = 1.0R
        '
        'autominextra
        '
        autominextra.BackgroundStyle.Class = "DateTimeInputBackground"
        autominextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autominextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autominextra.Dock = System.Windows.Forms.DockStyle.Fill
        autominextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autominextra.Increment = 0.01R
        autominextra.Location = New System.Drawing.Point(92, 82)
        autominextra.Margin = New System.Windows.Forms.Padding(2)
        autominextra.MaxValue = 1000.0R
        autominextra.MinValue = 1.0R
        autominextra.Name = "autominextra"
        autominextra.ShowUpDown = True
        autominextra.Size = New System.Drawing.Size(159, 25)
        autominextra.TabIndex = 516
        autominextra.Value = 1.0R
        '
        'autominplace
        '
        autominplace.BackgroundStyle.Class = "DateTimeInputBackground"
        autominplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autominplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autominplace.Dock = System.Windows.Forms.DockStyle.Fill
        autominplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autominplace.Increment = 0.01R
        autominplace.Location = New System.Drawing.Point(92, 52)
        autominplace.Margin = New System.Windows.Forms.Padding(2)
        autominplace.MaxValue = 1000.0R
        autominplace.MinValue = 1.0R
        autominplace.Name = "autominplace"
        autominplace.ShowUpDown = True
        autominplace.Size = New System.Drawing.Size(159, 25)
        autominplace.TabIndex = 516
        autominplace.Value = 1.0R
        '
        'LabelX35
        '
        LabelX35.BackColor = System.Drawing.Color.White
        LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX35.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX35.ForeColor = System.Drawing.Color.Black
        LabelX35.Location = New System.Drawing.Point(0, 0)
        LabelX35.Margin = New System.Windows.Forms.Padding(0)
        LabelX35.Name = "LabelX35"
        LabelX35.Size = New System.Drawing.Size(90, 20)
        LabelX35.TabIndex = 515
        LabelX35.Text = "Market"
        LabelX35.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX36
        '
        LabelX36.BackColor = System.Drawing.Color.White
        LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX36.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX36.ForeColor = System.Drawing.Color.Black
        LabelX36.Location = New System.Drawing.Point(253, 0)
        LabelX36.Margin = New System.Windows.Forms.Padding(0)
        LabelX36.Name = "LabelX36"
        LabelX36.Size = New System.Drawing.Size(163, 20)
        LabelX36.TabIndex = 513
        LabelX36.Text = "Upper Odds <="
        LabelX36.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX37
        '
        LabelX37.BackColor = System.Drawing.Color.White
        LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX37.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX37.ForeColor = System.Drawing.Color.Black
        LabelX37.Location = New System.Drawing.Point(90, 0)
        LabelX37.Margin = New System.Windows.Forms.Padding(0)
        LabelX37.Name = "LabelX37"
        LabelX37.Size = New System.Drawing.Size(163, 20)
        LabelX37.TabIndex = 512
        LabelX37.Text = "Lower Odds =>"
        LabelX37.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX38
        '
        LabelX38.BackColor = System.Drawing.Color.White
        LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX38.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX38.Location = New System.Drawing.Point(3, 23)
        LabelX38.Name = "LabelX38"
        LabelX38.Size = New System.Drawing.Size(84, 24)
        LabelX38.TabIndex = 516
        LabelX38.Text = "Win"
        '
        'LabelX40
        '
        LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX40.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX40.Location = New System.Drawing.Point(3, 53)
        LabelX40.Name = "LabelX40"
        LabelX40.Size = New System.Drawing.Size(84, 24)
        LabelX40.TabIndex = 517
        LabelX40.Text = "Place"
        '
        'LabelX41
        '
        LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX41.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX41.Location = New System.Drawing.Point(3, 83)
        LabelX41.Name = "LabelX41"
        LabelX41.Size = New System.Drawing.Size(84, 25)
        LabelX41.TabIndex = 518
        LabelX41.Text = "Extra Place"
        '
        'PanelEx115
        '
        PanelEx115.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx115.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel60.SetColumnSpan(PanelEx115, 3)
        PanelEx115.Controls.Add(LabelX78)
        PanelEx115.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx115.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx115.Location = New System.Drawing.Point(0, 0)
        PanelEx115.Margin = New System.Windows.Forms.Padding(0)
        PanelEx115.Name = "PanelEx115"
        PanelEx115.Size = New System.Drawing.Size(418, 25)
        PanelEx115.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx115.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        PanelEx115.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        PanelEx115.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx115.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx115.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx115.Style.GradientAngle = 90
        PanelEx115.TabIndex = 0
        '
        'LabelX78
        '
        LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX78.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX78.ForeColor = System.Drawing.Color.White
        LabelX78.Location = New System.Drawing.Point(0, 0)
        LabelX78.Name = "LabelX78"
        LabelX78.PaddingLeft = 5
        LabelX78.Size = New System.Drawing.Size(418, 25)
        LabelX78.TabIndex = 0
        LabelX78.Text = "Master Min and Max Odds For All Automated Selections"
        '
        'PanelEx116
        '
        PanelEx116.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx116.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx116.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx116.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx116.Location = New System.Drawing.Point(0, 25)
        PanelEx116.Margin = New System.Windows.Forms.Padding(0)
        PanelEx116.Name = "PanelEx116"
        PanelEx116.Size = New System.Drawing.Size(1, 111)
        PanelEx116.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx116.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx116.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx116.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx116.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx116.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx116.Style.GradientAngle = 90
        PanelEx116.TabIndex = 1
        '
        'PanelEx117
        '
        PanelEx117.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx117.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx117.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx117.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx117.Location = New System.Drawing.Point(417, 25)
        PanelEx117.Margin = New System.Windows.Forms.Padding(0)
        PanelEx117.Name = "PanelEx117"
        PanelEx117.Size = New System.Drawing.Size(1, 111)
        PanelEx117.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx117.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx117.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx117.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx117.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx117.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx117.Style.GradientAngle = 90
        PanelEx117.TabIndex = 2
        '
        'PanelEx118
        '
        PanelEx118.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx118.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx118.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx118.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx118.Location = New System.Drawing.Point(1, 136)
        PanelEx118.Margin = New System.Windows.Forms.Padding(0)
        PanelEx118.Name = "PanelEx118"
        PanelEx118.Size = New System.Drawing.Size(416, 1)
        PanelEx118.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx118.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx118.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx118.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx118.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx118.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx118.Style.GradientAngle = 90
        PanelEx118.TabIndex = 3
        '
        'TableLayoutPanel58
        '
        TableLayoutPanel58.ColumnCount = 3
        TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel58.Controls.Add(Panel44, 1, 1)
        TableLayoutPanel58.Controls.Add(PanelEx95, 0, 0)
        TableLayoutPanel58.Controls.Add(PanelEx96, 0, 1)
        TableLayoutPanel58.Controls.Add(PanelEx97, 2, 1)
        TableLayoutPanel58.Controls.Add(PanelEx98, 1, 2)
        TableLayoutPanel58.Location = New System.Drawing.Point(428, 7)
        TableLayoutPanel58.Name = "TableLayoutPanel58"
        TableLayoutPanel58.RowCount = 3
        TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel58.Size = New System.Drawing.Size(349, 84)
        TableLayoutPanel58.TabIndex = 516
        '
        'Panel44
        '
        Panel44.BackColor = System.Drawing.Color.White
        Panel44.Controls.Add(TableLayoutPanel59)
        Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Panel44.Location = New System.Drawing.Point(1, 25)
        Panel44.Margin = New System.Windows.Forms.Padding(0)
        Panel44.Name = "Panel44"
        Panel44.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Panel44.Size = New System.Drawing.Size(347, 58)
        Panel44.TabIndex = 0
        '
        'TableLayoutPanel59
        '
        TableLayoutPanel59.ColumnCount = 2
        TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        TableLayoutPanel59.Controls.Add(autoamountmatchedcheck, 0, 0)
        TableLayoutPanel59.Controls.Add(autoamountmatchedvalue, 1, 1)
        TableLayoutPanel59.Controls.Add(LabelX70, 0, 1)
        TableLayoutPanel59.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel59.Location = New System.Drawing.Point(10, 0)
        TableLayoutPanel59.Name = "TableLayoutPanel59"
        TableLayoutPanel59.RowCount = 2
        TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel59.Size = New System.Drawing.Size(337, 58)
        TableLayoutPanel59.TabIndex = 0
        '
        'autoamountmatchedcheck
        '
        autoamountmatchedcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autoamountmatchedcheck.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        autoamountmatchedcheck.BackgroundStyle.WordWrap = True
        autoamountmatchedcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        autoamountmatchedcheck.Dock = System.Windows.Forms.DockStyle.Fill
        autoamountmatchedcheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autoamountmatchedcheck.Location = New System.Drawing.Point(3, 3)
        autoamountmatchedcheck.Name = "autoamountmatchedcheck"
        autoamountmatchedcheck.Size = New System.Drawing.Size(251, 23)
        autoamountmatchedcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        autoamountmatchedcheck.TabIndex = 68
        autoamountmatchedcheck.Text = "Use Amount Matched Filter"
        '
        'autoamountmatchedvalue
        '
        autoamountmatchedvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autoamountmatchedvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autoamountmatchedvalue.Dock = System.Windows.Forms.DockStyle.Fill
        autoamountmatchedvalue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autoamountmatchedvalue.Increment = 100
        autoamountmatchedvalue.Location = New System.Drawing.Point(260, 32)
        autoamountmatchedvalue.MaxValue = 1000000000
        autoamountmatchedvalue.MinValue = 100
        autoamountmatchedvalue.Name = "autoamountmatchedvalue"
        autoamountmatchedvalue.ShowUpDown = True
        autoamountmatchedvalue.Size = New System.Drawing.Size(74, 25)
        autoamountmatchedvalue.TabIndex = 516
        autoamountmatchedvalue.Value = 100
        '
        'LabelX70
        '
        LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX70.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX70.Location = New System.Drawing.Point(3, 32)
        LabelX70.Name = "LabelX70"
        LabelX70.Size = New System.Drawing.Size(251, 23)
        LabelX70.TabIndex = 69
        LabelX70.Text = "Total Matched on Market is Greater Than"
        LabelX70.WordWrap = True
        '
        'PanelEx95
        '
        PanelEx95.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx95.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel58.SetColumnSpan(PanelEx95, 3)
        PanelEx95.Controls.Add(LabelX71)
        PanelEx95.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx95.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx95.Location = New System.Drawing.Point(0, 0)
        PanelEx95.Margin = New System.Windows.Forms.Padding(0)
        PanelEx95.Name = "PanelEx95"
        PanelEx95.Size = New System.Drawing.Size(349, 25)
        PanelEx95.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx95.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        PanelEx95.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        PanelEx95.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx95.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx95.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx95.Style.GradientAngle = 90
        PanelEx95.TabIndex = 0
        '
        'LabelX71
        '
        LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX71.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX71.ForeColor = System.Drawing.Color.White
        LabelX71.Location = New System.Drawing.Point(0, 0)
        LabelX71.Name = "LabelX71"
        LabelX71.PaddingLeft = 5
        LabelX71.Size = New System.Drawing.Size(349, 25)
        LabelX71.TabIndex = 0
        LabelX71.Text = "Amount Matched in the Win Market"
        '
        'PanelEx96
        '
        PanelEx96.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx96.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx96.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx96.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx96.Location = New System.Drawing.Point(0, 25)
        PanelEx96.Margin = New System.Windows.Forms.Padding(0)
        PanelEx96.Name = "PanelEx96"
        PanelEx96.Size = New System.Drawing.Size(1, 58)
        PanelEx96.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx96.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx96.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx96.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx96.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx96.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx96.Style.GradientAngle = 90
        PanelEx96.TabIndex = 1
        '
        'PanelEx97
        '
        PanelEx97.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx97.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx97.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx97.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx97.Location = New System.Drawing.Point(348, 25)
        PanelEx97.Margin = New System.Windows.Forms.Padding(0)
        PanelEx97.Name = "PanelEx97"
        PanelEx97.Size = New System.Drawing.Size(1, 58)
        PanelEx97.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx97.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx97.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx97.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx97.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx97.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx97.Style.GradientAngle = 90
        PanelEx97.TabIndex = 2
        '
        'PanelEx98
        '
        PanelEx98.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx98.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx98.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx98.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx98.Location = New System.Drawing.Point(1, 83)
        PanelEx98.Margin = New System.Windows.Forms.Padding(0)
        PanelEx98.Name = "PanelEx98"
        PanelEx98.Size = New System.Drawing.Size(347, 1)
        PanelEx98.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx98.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx98.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx98.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx98.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx98.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx98.Style.GradientAngle = 90
        PanelEx98.TabIndex = 3
        '
        'TableLayoutPanel50
        '
        TableLayoutPanel50.ColumnCount = 3
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel50.Controls.Add(Panel37, 1, 1)
        TableLayoutPanel50.Controls.Add(PanelEx91, 0, 0)
        TableLayoutPanel50.Controls.Add(PanelEx92, 0, 1)
        TableLayoutPanel50.Controls.Add(PanelEx93, 2, 1)
        TableLayoutPanel50.Controls.Add(PanelEx94, 1, 2)
        TableLayoutPanel50.Location = New System.Drawing.Point(5, 7)
        TableLayoutPanel50.Name = "TableLayoutPanel50"
        TableLayoutPanel50.RowCount = 3
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel50.Size = New System.Drawing.Size(418, 84)
        TableLayoutPanel50.TabIndex = 516
        '
        'Panel37
        '
        Panel37.BackColor = System.Drawing.Color.White
        Panel37.Controls.Add(TableLayoutPanel57)
        Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Panel37.Location = New System.Drawing.Point(1, 25)
        Panel37.Margin = New System.Windows.Forms.Padding(0)
        Panel37.Name = "Panel37"
        Panel37.Size = New System.Drawing.Size(416, 58)
        Panel37.TabIndex = 0
        '
        'TableLayoutPanel57
        '
        TableLayoutPanel57.ColumnCount = 2
        TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        TableLayoutPanel57.Controls.Add(automaxrunners, 1, 1)
        TableLayoutPanel57.Controls.Add(autominrunners, 1, 0)
        TableLayoutPanel57.Controls.Add(LabelX60, 0, 1)
        TableLayoutPanel57.Controls.Add(LabelX64, 0, 0)
        TableLayoutPanel57.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel57.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel57.Name = "TableLayoutPanel57"
        TableLayoutPanel57.RowCount = 2
        TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel57.Size = New System.Drawing.Size(416, 58)
        TableLayoutPanel57.TabIndex = 517
        '
        'automaxrunners
        '
        automaxrunners.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        automaxrunners.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        automaxrunners.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        automaxrunners.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        automaxrunners.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        automaxrunners.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        automaxrunners.Dock = System.Windows.Forms.DockStyle.Fill
        automaxrunners.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        automaxrunners.Location = New System.Drawing.Point(329, 32)
        automaxrunners.MaxValue = 100
        automaxrunners.MinValue = 1
        automaxrunners.Name = "automaxrunners"
        automaxrunners.ShowUpDown = True
        automaxrunners.Size = New System.Drawing.Size(84, 22)
        automaxrunners.TabIndex = 516
        automaxrunners.Value = 100
        '
        'autominrunners
        '
        autominrunners.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        autominrunners.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        autominrunners.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        autominrunners.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        autominrunners.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        autominrunners.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        autominrunners.Dock = System.Windows.Forms.DockStyle.Fill
        autominrunners.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autominrunners.Location = New System.Drawing.Point(329, 3)
        autominrunners.MaxValue = 100
        autominrunners.MinValue = 1
        autominrunners.Name = "autominrunners"
        autominrunners.ShowUpDown = True
        autominrunners.Size = New System.Drawing.Size(84, 22)
        autominrunners.TabIndex = 515
        autominrunners.Value = 1
        '
        'LabelX60
        '
        LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX60.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX60.Location = New System.Drawing.Point(3, 32)
        LabelX60.Name = "LabelX60"
        LabelX60.Size = New System.Drawing.Size(320, 23)
        LabelX60.TabIndex = 72
        LabelX60.Text = "Total Runners Must be Less Than Or Equal To "
        LabelX60.WordWrap = True
        '
        'LabelX64
        '
        LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX64.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX64.Location = New System.Drawing.Point(3, 3)
        LabelX64.Name = "LabelX64"
        LabelX64.Size = New System.Drawing.Size(320, 23)
        LabelX64.TabIndex = 71
        LabelX64.Text = "Total Runners Must be Greater Than or Equal To "
        LabelX64.WordWrap = True
        '
        'PanelEx91
        '
        PanelEx91.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx91.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel50.SetColumnSpan(PanelEx91, 3)
        PanelEx91.Controls.Add(LabelX69)
        PanelEx91.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx91.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx91.Location = New System.Drawing.Point(0, 0)
        PanelEx91.Margin = New System.Windows.Forms.Padding(0)
        PanelEx91.Name = "PanelEx91"
        PanelEx91.Size = New System.Drawing.Size(418, 25)
        PanelEx91.Style.Alignment = System.Drawing.StringAlignment.Center
    End Sub

End Class
