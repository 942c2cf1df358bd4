Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        TableLayoutPanel49.Controls.Add(LabelX129, 1, 0)
        TableLayoutPanel49.Controls.Add(LabelX130, 5, 0)
        TableLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel49.Location = New System.Drawing.Point(83, 113)
        TableLayoutPanel49.Name = "TableLayoutPanel49"
        TableLayoutPanel49.RowCount = 3
        TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel49.Size = New System.Drawing.Size(444, 84)
        TableLayoutPanel49.TabIndex = 630
        '
        'LabelX122
        '
        LabelX122.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX122.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX122.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX122.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX122.Location = New System.Drawing.Point(1, 1)
        LabelX122.Margin = New System.Windows.Forms.Padding(0)
        LabelX122.Name = "LabelX122"
        LabelX122.Size = New System.Drawing.Size(65, 20)
        LabelX122.TabIndex = 554
        LabelX122.Text = "Enabled"
        LabelX122.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3odds3
        '
        '
        '
        '
        sel3odds3.BackgroundStyle.Class = "DateTimeInputBackground"
        sel3odds3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel3odds3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        sel3odds3.Dock = System.Windows.Forms.DockStyle.Fill
        sel3odds3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3odds3.Increment = 0.01R
        sel3odds3.Location = New System.Drawing.Point(318, 25)
        sel3odds3.MaxValue = 1000.0R
        sel3odds3.MinValue = 1.01R
        sel3odds3.Name = "sel3odds3"
        sel3odds3.ShowUpDown = True
        sel3odds3.Size = New System.Drawing.Size(74, 22)
        sel3odds3.TabIndex = 506
        sel3odds3.Value = 3.0R
        '
        'sel3market4
        '
        sel3market4.DisplayMember = "Text"
        sel3market4.Dock = System.Windows.Forms.DockStyle.Fill
        sel3market4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel3market4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        sel3market4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3market4.FormattingEnabled = True
        sel3market4.ItemHeight = 17
        sel3market4.Items.AddRange(New Object() {ComboItem129, ComboItem130, ComboItem131})
        sel3market4.Location = New System.Drawing.Point(96, 56)
        sel3market4.Name = "sel3market4"
        sel3market4.Size = New System.Drawing.Size(144, 23)
        sel3market4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3market4.TabIndex = 537
        '
        'ComboItem129
        '
        ComboItem129.Text = "Win Market"
        '
        'ComboItem130
        '
        ComboItem130.Text = "Place Market"
        '
        'ComboItem131
        '
        ComboItem131.Text = "Extra Place Market"
        '
        'sel3on3
        '
        '
        '
        '
        sel3on3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel3on3.Checked = True
        sel3on3.CheckState = System.Windows.Forms.CheckState.Checked
        sel3on3.CheckValue = "Y"
        sel3on3.Dock = System.Windows.Forms.DockStyle.Fill
        sel3on3.Enabled = False
        sel3on3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3on3.Location = New System.Drawing.Point(11, 25)
        sel3on3.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        sel3on3.Name = "sel3on3"
        sel3on3.Size = New System.Drawing.Size(52, 24)
        sel3on3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3on3.TabIndex = 551
        sel3on3.Text = "1"
        '
        'sel3odds4
        '
        '
        '
        '
        sel3odds4.BackgroundStyle.Class = "DateTimeInputBackground"
        sel3odds4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel3odds4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        sel3odds4.Dock = System.Windows.Forms.DockStyle.Fill
        sel3odds4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3odds4.Increment = 0.01R
        sel3odds4.Location = New System.Drawing.Point(318, 56)
        sel3odds4.MaxValue = 1000.0R
        sel3odds4.MinValue = 1.01R
        sel3odds4.Name = "sel3odds4"
        sel3odds4.ShowUpDown = True
        sel3odds4.Size = New System.Drawing.Size(74, 22)
        sel3odds4.TabIndex = 536
        sel3odds4.Value = 3.0R
        '
        'LabelX123
        '
        '
        '
        '
        LabelX123.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX123.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX123.ForeColor = System.Drawing.Color.Black
        LabelX123.Location = New System.Drawing.Point(70, 56)
        LabelX123.Name = "LabelX123"
        LabelX123.Size = New System.Drawing.Size(19, 24)
        LabelX123.TabIndex = 538
        LabelX123.Text = "IF"
        LabelX123.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX124
        '
        '
        '
        '
        LabelX124.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX124.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX124.ForeColor = System.Drawing.Color.Black
        LabelX124.Location = New System.Drawing.Point(399, 25)
        LabelX124.Name = "LabelX124"
        LabelX124.Size = New System.Drawing.Size(41, 24)
        LabelX124.TabIndex = 555
        LabelX124.Text = "AND"
        LabelX124.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3op3
        '
        sel3op3.DisplayMember = "Text"
        sel3op3.Dock = System.Windows.Forms.DockStyle.Fill
        sel3op3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel3op3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3op3.ForeColor = System.Drawing.Color.Black
        sel3op3.FormattingEnabled = True
        sel3op3.ItemHeight = 17
        sel3op3.Items.AddRange(New Object() {ComboItem132, ComboItem133})
        sel3op3.Location = New System.Drawing.Point(247, 25)
        sel3op3.Name = "sel3op3"
        sel3op3.Size = New System.Drawing.Size(64, 23)
        sel3op3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3op3.TabIndex = 504
        sel3op3.Text = "=>"
        '
        'ComboItem132
        '
        ComboItem132.Text = "=>"
        '
        'ComboItem133
        '
        ComboItem133.Text = "<"
        '
        'LabelX125
        '
        LabelX125.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX125.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX125.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX125.Location = New System.Drawing.Point(315, 1)
        LabelX125.Margin = New System.Windows.Forms.Padding(0)
        LabelX125.Name = "LabelX125"
        LabelX125.Size = New System.Drawing.Size(80, 20)
        LabelX125.TabIndex = 532
        LabelX125.Text = "Odds"
        LabelX125.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3on4
        '
        '
        '
        '
        sel3on4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel3on4.Dock = System.Windows.Forms.DockStyle.Fill
        sel3on4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3on4.Location = New System.Drawing.Point(11, 56)
        sel3on4.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        sel3on4.Name = "sel3on4"
        sel3on4.Size = New System.Drawing.Size(52, 24)
        sel3on4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3on4.TabIndex = 550
        sel3on4.Text = "2"
        '
        'sel3op4
        '
        sel3op4.DisplayMember = "Text"
        sel3op4.Dock = System.Windows.Forms.DockStyle.Fill
        sel3op4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel3op4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3op4.ForeColor = System.Drawing.Color.Black
        sel3op4.FormattingEnabled = True
        sel3op4.ItemHeight = 17
        sel3op4.Items.AddRange(New Object() {ComboItem134, ComboItem135})
        sel3op4.Location = New System.Drawing.Point(247, 56)
        sel3op4.Name = "sel3op4"
        sel3op4.Size = New System.Drawing.Size(64, 23)
        sel3op4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3op4.TabIndex = 535
        sel3op4.Text = "=>"
        '
        'ComboItem134
        '
        ComboItem134.Text = "=>"
        '
        'ComboItem135
        '
        ComboItem135.Text = "<"
        '
        'LabelX126
        '
        LabelX126.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX126.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX126.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX126.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX126.Location = New System.Drawing.Point(244, 1)
        LabelX126.Margin = New System.Windows.Forms.Padding(0)
        LabelX126.Name = "LabelX126"
        LabelX126.Size = New System.Drawing.Size(70, 20)
        LabelX126.TabIndex = 531
        LabelX126.Text = "Operator"
        LabelX126.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX127
        '
        '
        '
        '
        LabelX127.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX127.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX127.ForeColor = System.Drawing.Color.Black
        LabelX127.Location = New System.Drawing.Point(70, 25)
        LabelX127.Name = "LabelX127"
        LabelX127.Size = New System.Drawing.Size(19, 24)
        LabelX127.TabIndex = 533
        LabelX127.Text = "IF"
        LabelX127.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX128
        '
        LabelX128.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX128.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX128.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX128.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX128.Location = New System.Drawing.Point(93, 1)
        LabelX128.Margin = New System.Windows.Forms.Padding(0)
        LabelX128.Name = "LabelX128"
        LabelX128.Size = New System.Drawing.Size(150, 20)
        LabelX128.TabIndex = 529
        LabelX128.Text = "Market"
        LabelX128.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3market3
        '
        sel3market3.DisplayMember = "Text"
        sel3market3.Dock = System.Windows.Forms.DockStyle.Fill
        sel3market3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel3market3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        sel3market3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel3market3.FormattingEnabled = True
        sel3market3.ItemHeight = 17
        sel3market3.Items.AddRange(New Object() {ComboItem136, ComboItem137, ComboItem138})
        sel3market3.Location = New System.Drawing.Point(96, 25)
        sel3market3.Name = "sel3market3"
        sel3market3.Size = New System.Drawing.Size(144, 23)
        sel3market3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel3market3.TabIndex = 528
        '
        'ComboItem136
        '
        ComboItem136.Text = "Win Market"
        '
        'ComboItem137
        '
        ComboItem137.Text = "Place Market"
        '
        'ComboItem138
        '
        ComboItem138.Text = "Extra Place Market"
        '
        'LabelX129
        '
        LabelX129.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX129.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX129.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX129.Location = New System.Drawing.Point(67, 1)
        LabelX129.Margin = New System.Windows.Forms.Padding(0)
        LabelX129.Name = "LabelX129"
        LabelX129.Size = New System.Drawing.Size(25, 20)
        LabelX129.TabIndex = 559
        '
        'LabelX130
        '
        LabelX130.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX130.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX130.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX130.Location = New System.Drawing.Point(396, 1)
        LabelX130.Margin = New System.Windows.Forms.Padding(0)
        LabelX130.Name = "LabelX130"
        LabelX130.Size = New System.Drawing.Size(47, 20)
        LabelX130.TabIndex = 560
        '
        'PanelEx10
        '
        PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel9.SetColumnSpan(PanelEx10, 3)
        PanelEx10.Controls.Add(TableLayoutPanel13)
        PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx10.Location = New System.Drawing.Point(0, 0)
        PanelEx10.Margin = New System.Windows.Forms.Padding(0)
        PanelEx10.Name = "PanelEx10"
        PanelEx10.Size = New System.Drawing.Size(952, 25)
        PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx10.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        PanelEx10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx10.Style.GradientAngle = 90
        PanelEx10.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        TableLayoutPanel13.ColumnCount = 1
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel13.Controls.Add(LabelX47, 0, 0)
        TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel13.Name = "TableLayoutPanel13"
        TableLayoutPanel13.RowCount = 1
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel13.Size = New System.Drawing.Size(952, 25)
        TableLayoutPanel13.TabIndex = 137
        '
        'LabelX47
        '
        '
        '
        '
        LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX47.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX47.Location = New System.Drawing.Point(0, 0)
        LabelX47.Margin = New System.Windows.Forms.Padding(0)
        LabelX47.Name = "LabelX47"
        LabelX47.PaddingLeft = 5
        LabelX47.Size = New System.Drawing.Size(952, 25)
        LabelX47.TabIndex = 0
        LabelX47.Text = "3nd Lowest Odds Selection"
        LabelX47.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx11
        '
        PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx11.Location = New System.Drawing.Point(0, 25)
        PanelEx11.Margin = New System.Windows.Forms.Padding(0)
        PanelEx11.Name = "PanelEx11"
        PanelEx11.Size = New System.Drawing.Size(1, 324)
        PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx11.Style.GradientAngle = 90
        PanelEx11.TabIndex = 1
        '
        'PanelEx12
        '
        PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx12.Location = New System.Drawing.Point(951, 25)
        PanelEx12.Margin = New System.Windows.Forms.Padding(0)
        PanelEx12.Name = "PanelEx12"
        PanelEx12.Size = New System.Drawing.Size(1, 324)
        PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx12.Style.GradientAngle = 90
        PanelEx12.TabIndex = 2
        '
        'PanelEx13
        '
        PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx13.Location = New System.Drawing.Point(1, 349)
        PanelEx13.Margin = New System.Windows.Forms.Padding(0)
        PanelEx13.Name = "PanelEx13"
        PanelEx13.Size = New System.Drawing.Size(950, 1)
        PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx13.Style.GradientAngle = 90
        PanelEx13.TabIndex = 3
        '
        'TableLayoutPanel14
        '
        TableLayoutPanel14.ColumnCount = 3
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel14.Controls.Add(Panel3, 1, 1)
        TableLayoutPanel14.Controls.Add(PanelEx16, 0, 0)
        TableLayoutPanel14.Controls.Add(PanelEx17, 0, 1)
        TableLayoutPanel14.Controls.Add(PanelEx18, 2, 1)
        TableLayoutPanel14.Controls.Add(PanelEx19, 1, 2)
        TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel14.Location = New System.Drawing.Point(10, 10)
        TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel14.Name = "TableLayoutPanel14"
        TableLayoutPanel14.RowCount = 3
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel14.Size = New System.Drawing.Size(952, 350)
        TableLayoutPanel14.TabIndex = 173
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.Color.White
        Panel3.Controls.Add(TableLayoutPanel31)
        Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Panel3.Location = New System.Drawing.Point(1, 25)
        Panel3.Margin = New System.Windows.Forms.Padding(0)
        Panel3.Name = "Panel3"
        Panel3.Padding = New System.Windows.Forms.Padding(10)
        Panel3.Size = New System.Drawing.Size(950, 324)
        Panel3.TabIndex = 0
        '
        'TableLayoutPanel31
        '
        TableLayoutPanel31.ColumnCount = 4
        TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 450.0!))
        TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        TableLayoutPanel31.Controls.Add(TableLayoutPanel50, 3, 0)
        TableLayoutPanel31.Controls.Add(TableLayoutPanel17, 1, 0)
        TableLayoutPanel31.Controls.Add(TableLayoutPanel52, 1, 4)
        TableLayoutPanel31.Controls.Add(TableLayoutPanel54, 3, 2)
        TableLayoutPanel31.Controls.Add(LabelX134, 0, 0)
        TableLayoutPanel31.Controls.Add(LabelX144, 0, 4)
        TableLayoutPanel31.Controls.Add(LabelX145, 2, 0)
        TableLayoutPanel31.Controls.Add(LabelX146, 2, 2)
        TableLayoutPanel31.Controls.Add(LabelX147, 0, 2)
        TableLayoutPanel31.Controls.Add(TableLayoutPanel57, 1, 2)
        TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel31.Location = New System.Drawing.Point(10, 10)
        TableLayoutPanel31.Name = "TableLayoutPanel31"
        TableLayoutPanel31.RowCount = 5
        TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        TableLayoutPanel31.Size = New System.Drawing.Size(930, 304)
        TableLayoutPanel31.TabIndex = 638
        '
        'TableLayoutPanel50
        '
        TableLayoutPanel50.ColumnCount = 3
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel50.Controls.Add(PanelEx15, 1, 1)
        TableLayoutPanel50.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel50.Location = New System.Drawing.Point(583, 3)
        TableLayoutPanel50.Name = "TableLayoutPanel50"
        TableLayoutPanel50.RowCount = 3
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel50.Size = New System.Drawing.Size(344, 84)
        TableLayoutPanel50.TabIndex = 640
        '
        'PanelEx15
        '
        PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx15.Controls.Add(TableLayoutPanel16)
        PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx15.Location = New System.Drawing.Point(23, 10)
        PanelEx15.Name = "PanelEx15"
        PanelEx15.Size = New System.Drawing.Size(224, 64)
        PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx15.Style.GradientAngle = 90
        PanelEx15.TabIndex = 608
        '
        'TableLayoutPanel16
        '
        TableLayoutPanel16.ColumnCount = 1
        TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel16.Controls.Add(sel4place1, 0, 1)
        TableLayoutPanel16.Controls.Add(LabelX49, 0, 0)
        TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel16.Name = "TableLayoutPanel16"
        TableLayoutPanel16.RowCount = 2
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel16.Size = New System.Drawing.Size(224, 64)
        TableLayoutPanel16.TabIndex = 607
        '
        'sel4place1
        '
        sel4place1.DisplayMember = "Text"
        sel4place1.Dock = System.Windows.Forms.DockStyle.Fill
        sel4place1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel4place1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        sel4place1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4place1.FormattingEnabled = True
        sel4place1.ItemHeight = 17
        sel4place1.Items.AddRange(New Object() {ComboItem52, ComboItem53, ComboItem54})
        sel4place1.Location = New System.Drawing.Point(3, 35)
        sel4place1.Name = "sel4place1"
        sel4place1.Size = New System.Drawing.Size(218, 23)
        sel4place1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4place1.TabIndex = 559
        '
        'ComboItem52
        '
        ComboItem52.Text = "Win Market"
        '
        'ComboItem53
        '
        ComboItem53.Text = "Place Market"
        '
        'ComboItem54
        '
        ComboItem54.Text = "Extra Place Market"
        '
        'LabelX49
        '
        '
        '
        '
        LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX49.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX49.Location = New System.Drawing.Point(3, 3)
        LabelX49.Name = "LabelX49"
        LabelX49.Size = New System.Drawing.Size(218, 26)
        LabelX49.TabIndex = 560
        LabelX49.Text = "Place Dutch Stake Part in the :"
        LabelX49.WordWrap = True
        '
        'TableLayoutPanel17
        '
        TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        TableLayoutPanel17.ColumnCount = 6
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel17.Controls.Add(LabelX50, 0, 0)
        TableLayoutPanel17.Controls.Add(sel4odds1, 4, 1)
        TableLayoutPanel17.Controls.Add(sel4market2, 2, 2)
        TableLayoutPanel17.Controls.Add(sel4on1, 0, 1)
        TableLayoutPanel17.Controls.Add(sel4odds2, 4, 2)
        TableLayoutPanel17.Controls.Add(LabelX51, 1, 2)
        TableLayoutPanel17.Controls.Add(LabelX53, 5, 1)
        TableLayoutPanel17.Controls.Add(sel4op1, 3, 1)
        TableLayoutPanel17.Controls.Add(LabelX54, 4, 0)
        TableLayoutPanel17.Controls.Add(sel4on2, 0, 2)
        TableLayoutPanel17.Controls.Add(sel4op2, 3, 2)
        TableLayoutPanel17.Controls.Add(LabelX55, 3, 0)
        TableLayoutPanel17.Controls.Add(LabelX56, 1, 1)
        TableLayoutPanel17.Controls.Add(LabelX57, 2, 0)
        TableLayoutPanel17.Controls.Add(sel4market1, 2, 1)
        TableLayoutPanel17.Controls.Add(LabelX58, 1, 0)
        TableLayoutPanel17.Controls.Add(LabelX59, 5, 0)
        TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel17.Location = New System.Drawing.Point(83, 3)
        TableLayoutPanel17.Name = "TableLayoutPanel17"
        TableLayoutPanel17.RowCount = 3
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel17.Size = New System.Drawing.Size(444, 84)
        TableLayoutPanel17.TabIndex = 603
        '
        'LabelX50
        '
        LabelX50.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX50.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX50.Location = New System.Drawing.Point(1, 1)
        LabelX50.Margin = New System.Windows.Forms.Padding(0)
        LabelX50.Name = "LabelX50"
        LabelX50.Size = New System.Drawing.Size(65, 20)
        LabelX50.TabIndex = 554
        LabelX50.Text = "Enabled"
        LabelX50.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4odds1
        '
        '
        '
        '
        sel4odds1.BackgroundStyle.Class = "DateTimeInputBackground"
        sel4odds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel4odds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        sel4odds1.Dock = System.Windows.Forms.DockStyle.Fill
        sel4odds1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4odds1.Increment = 0.01R
        sel4odds1.Location = New System.Drawing.Point(318, 25)
        sel4odds1.MaxValue = 1000.0R
        sel4odds1.MinValue = 1.01R
        sel4odds1.Name = "sel4odds1"
        sel4odds1.ShowUpDown = True
        sel4odds1.Size = New System.Drawing.Size(74, 22)
        sel4odds1.TabIndex = 506
        sel4odds1.Value = 3.0R
        '
        'sel4market2
        '
        sel4market2.DisplayMember = "Text"
        sel4market2.Dock = System.Windows.Forms.DockStyle.Fill
        sel4market2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel4market2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        sel4market2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4market2.FormattingEnabled = True
        sel4market2.ItemHeight = 17
        sel4market2.Items.AddRange(New Object() {ComboItem55, ComboItem56, ComboItem57})
        sel4market2.Location = New System.Drawing.Point(96, 56)
        sel4market2.Name = "sel4market2"
        sel4market2.Size = New System.Drawing.Size(144, 23)
        sel4market2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4market2.TabIndex = 537
        '
        'ComboItem55
        '
        ComboItem55.Text = "Win Market"
        '
        'ComboItem56
        '
        ComboItem56.Text = "Place Market"
        '
        'ComboItem57
        '
        ComboItem57.Text = "Extra Place Market"
        '
        'sel4on1
        '
        '
        '
        '
        sel4on1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel4on1.Checked = True
        sel4on1.CheckState = System.Windows.Forms.CheckState.Checked
        sel4on1.CheckValue = "Y"
        sel4on1.Dock = System.Windows.Forms.DockStyle.Fill
        sel4on1.Enabled = False
        sel4on1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4on1.Location = New System.Drawing.Point(11, 25)
        sel4on1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        sel4on1.Name = "sel4on1"
        sel4on1.Size = New System.Drawing.Size(52, 24)
        sel4on1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4on1.TabIndex = 551
        sel4on1.Text = "1"
        '
        'sel4odds2
        '
        '
        '
        '
        sel4odds2.BackgroundStyle.Class = "DateTimeInputBackground"
        sel4odds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel4odds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        sel4odds2.Dock = System.Windows.Forms.DockStyle.Fill
        sel4odds2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4odds2.Increment = 0.01R
        sel4odds2.Location = New System.Drawing.Point(318, 56)
        sel4odds2.MaxValue = 1000.0R
        sel4odds2.MinValue = 1.01R
        sel4odds2.Name = "sel4odds2"
        sel4odds2.ShowUpDown = True
        sel4odds2.Size = New System.Drawing.Size(74, 22)
        sel4odds2.TabIndex = 536
        sel4odds2.Value = 3.0R
        '
        'LabelX51
        '
        '
        '
        '
        LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX51.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX51.ForeColor = System.Drawing.Color.Black
        LabelX51.Location = New System.Drawing.Point(70, 56)
        LabelX51.Name = "LabelX51"
        LabelX51.Size = New System.Drawing.Size(19, 24)
        LabelX51.TabIndex = 538
        LabelX51.Text = "IF"
        LabelX51.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX53
        '
        '
        '
        '
        LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX53.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX53.ForeColor = System.Drawing.Color.Black
        LabelX53.Location = New System.Drawing.Point(399, 25)
        LabelX53.Name = "LabelX53"
        LabelX53.Size = New System.Drawing.Size(41, 24)
        LabelX53.TabIndex = 555
        LabelX53.Text = "AND"
        LabelX53.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4op1
        '
        sel4op1.DisplayMember = "Text"
        sel4op1.Dock = System.Windows.Forms.DockStyle.Fill
        sel4op1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel4op1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4op1.ForeColor = System.Drawing.Color.Black
        sel4op1.FormattingEnabled = True
        sel4op1.ItemHeight = 17
        sel4op1.Items.AddRange(New Object() {ComboItem58, ComboItem59})
        sel4op1.Location = New System.Drawing.Point(247, 25)
        sel4op1.Name = "sel4op1"
        sel4op1.Size = New System.Drawing.Size(64, 23)
        sel4op1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4op1.TabIndex = 504
        sel4op1.Text = "=>"
        '
        'ComboItem58
        '
        ComboItem58.Text = "=>"
        '
        'ComboItem59
        '
        ComboItem59.Text = "<"
        '
        'LabelX54
        '
        LabelX54.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX54.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX54.Location = New System.Drawing.Point(315, 1)
        LabelX54.Margin = New System.Windows.Forms.Padding(0)
        LabelX54.Name = "LabelX54"
        LabelX54.Size = New System.Drawing.Size(80, 20)
        LabelX54.TabIndex = 532
        LabelX54.Text = "Odds"
        LabelX54.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4on2
        '
        '
        '
        '
        sel4on2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        sel4on2.Dock = System.Windows.Forms.DockStyle.Fill
        sel4on2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4on2.Location = New System.Drawing.Point(11, 56)
        sel4on2.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        sel4on2.Name = "sel4on2"
        sel4on2.Size = New System.Drawing.Size(52, 24)
        sel4on2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4on2.TabIndex = 550
        sel4on2.Text = "2"
        '
        'sel4op2
        '
        sel4op2.DisplayMember = "Text"
        sel4op2.Dock = System.Windows.Forms.DockStyle.Fill
        sel4op2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel4op2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4op2.ForeColor = System.Drawing.Color.Black
        sel4op2.FormattingEnabled = True
        sel4op2.ItemHeight = 17
        sel4op2.Items.AddRange(New Object() {ComboItem60, ComboItem61})
        sel4op2.Location = New System.Drawing.Point(247, 56)
        sel4op2.Name = "sel4op2"
        sel4op2.Size = New System.Drawing.Size(64, 23)
        sel4op2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4op2.TabIndex = 535
        sel4op2.Text = "=>"
        '
        'ComboItem60
        '
        ComboItem60.Text = "=>"
        '
        'ComboItem61
        '
        ComboItem61.Text = "<"
        '
        'LabelX55
        '
        LabelX55.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX55.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX55.Location = New System.Drawing.Point(244, 1)
        LabelX55.Margin = New System.Windows.Forms.Padding(0)
        LabelX55.Name = "LabelX55"
        LabelX55.Size = New System.Drawing.Size(70, 20)
        LabelX55.TabIndex = 531
        LabelX55.Text = "Operator"
        LabelX55.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX56
        '
        '
        '
        '
        LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX56.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX56.ForeColor = System.Drawing.Color.Black
        LabelX56.Location = New System.Drawing.Point(70, 25)
        LabelX56.Name = "LabelX56"
        LabelX56.Size = New System.Drawing.Size(19, 24)
        LabelX56.TabIndex = 533
        LabelX56.Text = "IF"
        LabelX56.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX57
        '
        LabelX57.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX57.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX57.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX57.Location = New System.Drawing.Point(93, 1)
        LabelX57.Margin = New System.Windows.Forms.Padding(0)
        LabelX57.Name = "LabelX57"
        LabelX57.Size = New System.Drawing.Size(150, 20)
        LabelX57.TabIndex = 529
        LabelX57.Text = "Market"
        LabelX57.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4market1
        '
        sel4market1.DisplayMember = "Text"
        sel4market1.Dock = System.Windows.Forms.DockStyle.Fill
        sel4market1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        sel4market1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        sel4market1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sel4market1.FormattingEnabled = True
        sel4market1.ItemHeight = 17
        sel4market1.Items.AddRange(New Object() {ComboItem62, ComboItem63, ComboItem64})
        sel4market1.Location = New System.Drawing.Point(96, 25)
        sel4market1.Name = "sel4market1"
        sel4market1.Size = New System.Drawing.Size(144, 23)
        sel4market1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        sel4market1.TabIndex = 528
        '
        'ComboItem62
        '
        ComboItem62.Text = "Win Market"
        '
        'ComboItem63
        '
        ComboItem63.Text = "Place Market"
        '
        'ComboItem64
        '
        ComboItem64.Text = "Extra Place Market"
        '
        'LabelX58
        '
        LabelX58.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX58.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX58.Location = New System.Drawing.Point(67, 1)
        LabelX58.Margin = New System.Windows.Forms.Padding(0)
        LabelX58.Name = "LabelX58"
        LabelX58.Size = New System.Drawing.Size(25, 20)
        LabelX58.TabIndex = 559
        '
        'LabelX59
        '
        LabelX59.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX59.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX59.Location = New System.Drawing.Point(396, 1)
        LabelX59.Margin = New System.Windows.Forms.Padding(0)
        LabelX59.Name = "LabelX59"
        LabelX59.Size = New System.Drawing.Size(47, 20)
        LabelX59.TabIndex = 560
        '
        'TableLayoutPanel52
        '
        TableLayoutPanel52.ColumnCount = 3
    End Sub
End Class
