Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        sel2market3.TabIndex = 528
        ComboItem107.Text = "Win Market"
        ComboItem108.Text = "Place Market"
        ComboItem109.Text = "Extra Place Market"
        '
        'LabelX103
        '
        Me.LabelX103.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX103.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX103.Location = New System.Drawing.Point(67, 1)
        Me.LabelX103.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX103.Name = "LabelX103"
        Me.LabelX103.Size = New System.Drawing.Size(25, 20)
        Me.LabelX103.TabIndex = 559
        '
        'LabelX104
        '
        Me.LabelX104.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX104.Location = New System.Drawing.Point(396, 1)
        Me.LabelX104.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(47, 20)
        Me.LabelX104.TabIndex = 560
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel2.SetColumnSpan(Me.PanelEx4, 3)
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(952, 25)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.LabelX30, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(952, 25)
        Me.TableLayoutPanel8.TabIndex = 137
        '
        'LabelX30
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(0, 0)
        Me.LabelX30.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.PaddingLeft = 5
        Me.LabelX30.Size = New System.Drawing.Size(952, 25)
        Me.LabelX30.TabIndex = 0
        Me.LabelX30.Text = "2nd Lowest Odds Selection"
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 1
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(951, 25)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 2
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(1, 349)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(950, 1)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 3
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx10, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx11, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx12, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx13, 1, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(952, 350)
        Me.TableLayoutPanel9.TabIndex = 172
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.TableLayoutPanel30)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 25)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(950, 324)
        Me.Panel2.TabIndex = 0
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 4
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 450.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel42, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel12, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel44, 1, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel46, 3, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX108, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX118, 0, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX119, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX120, 2, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX121, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel49, 1, 2)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 5
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(930, 304)
        Me.TableLayoutPanel30.TabIndex = 638
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 3
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.PanelEx9, 1, 1)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(583, 3)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 3
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel42.TabIndex = 640
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.TableLayoutPanel11)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 608
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.sel3place1, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelX32, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel11.TabIndex = 607
        '
        'sel3place1
        '
        Me.sel3place1.DisplayMember = "Text"
        Me.sel3place1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3place1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3place1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel3place1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3place1.FormattingEnabled = True
        Me.sel3place1.ItemHeight = 17
        Me.sel3place1.Items.AddRange(New Object() {Me.ComboItem36, Me.ComboItem37, Me.ComboItem38})
        Me.sel3place1.Location = New System.Drawing.Point(3, 35)
        Me.sel3place1.Name = "sel3place1"
        Me.sel3place1.Size = New System.Drawing.Size(218, 23)
        Me.sel3place1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3place1.TabIndex = 559
        '
        'ComboItem36
        '
        Me.ComboItem36.Text = "Win Market"
        '
        'ComboItem37
        '
        Me.ComboItem37.Text = "Place Market"
        '
        'ComboItem38
        '
        Me.ComboItem38.Text = "Extra Place Market"
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(3, 3)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(218, 26)
        Me.LabelX32.TabIndex = 560
        Me.LabelX32.Text = "Place Dutch Stake Part in the :"
        Me.LabelX32.WordWrap = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 6
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX33, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3odds1, 4, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3market2, 2, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3on1, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3odds2, 4, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX34, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX36, 5, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3op1, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX37, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3on2, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3op2, 3, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX39, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX40, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX41, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.sel3market1, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX42, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX43, 5, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(83, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel12.TabIndex = 603
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.Location = New System.Drawing.Point(1, 1)
        Me.LabelX33.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(65, 20)
        Me.LabelX33.TabIndex = 554
        Me.LabelX33.Text = "Enabled"
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3odds1
        '
        Me.sel3odds1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel3odds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel3odds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel3odds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3odds1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3odds1.Increment = 0.01R
        Me.sel3odds1.Location = New System.Drawing.Point(318, 25)
        Me.sel3odds1.MaxValue = 1000.0R
        Me.sel3odds1.MinValue = 1.01R
        Me.sel3odds1.Name = "sel3odds1"
        Me.sel3odds1.ShowUpDown = True
        Me.sel3odds1.Size = New System.Drawing.Size(74, 22)
        Me.sel3odds1.TabIndex = 506
        Me.sel3odds1.Value = 3.0R
        '
        'sel3market2
        '
        Me.sel3market2.DisplayMember = "Text"
        Me.sel3market2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3market2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3market2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel3market2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3market2.FormattingEnabled = True
        Me.sel3market2.ItemHeight = 17
        Me.sel3market2.Items.AddRange(New Object() {Me.ComboItem39, Me.ComboItem40, Me.ComboItem41})
        Me.sel3market2.Location = New System.Drawing.Point(96, 56)
        Me.sel3market2.Name = "sel3market2"
        Me.sel3market2.Size = New System.Drawing.Size(144, 23)
        Me.sel3market2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3market2.TabIndex = 537
        '
        'ComboItem39
        '
        Me.ComboItem39.Text = "Win Market"
        '
        'ComboItem40
        '
        Me.ComboItem40.Text = "Place Market"
        '
        'ComboItem41
        '
        Me.ComboItem41.Text = "Extra Place Market"
        '
        'sel3on1
        '
        Me.sel3on1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel3on1.Checked = True
        Me.sel3on1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel3on1.CheckValue = "Y"
        Me.sel3on1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3on1.Enabled = False
        Me.sel3on1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3on1.Location = New System.Drawing.Point(11, 25)
        Me.sel3on1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel3on1.Name = "sel3on1"
        Me.sel3on1.Size = New System.Drawing.Size(52, 24)
        Me.sel3on1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3on1.TabIndex = 551
        Me.sel3on1.Text = "1"
        '
        'sel3odds2
        '
        Me.sel3odds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel3odds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel3odds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel3odds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3odds2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3odds2.Increment = 0.01R
        Me.sel3odds2.Location = New System.Drawing.Point(318, 56)
        Me.sel3odds2.MaxValue = 1000.0R
        Me.sel3odds2.MinValue = 1.01R
        Me.sel3odds2.Name = "sel3odds2"
        Me.sel3odds2.ShowUpDown = True
        Me.sel3odds2.Size = New System.Drawing.Size(74, 22)
        Me.sel3odds2.TabIndex = 536
        Me.sel3odds2.Value = 3.0R
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.ForeColor = System.Drawing.Color.Black
        Me.LabelX34.Location = New System.Drawing.Point(70, 56)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(19, 24)
        Me.LabelX34.TabIndex = 538
        Me.LabelX34.Text = "IF"
        Me.LabelX34.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX36
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX36.ForeColor = System.Drawing.Color.Black
        Me.LabelX36.Location = New System.Drawing.Point(399, 25)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(41, 24)
        Me.LabelX36.TabIndex = 555
        Me.LabelX36.Text = "AND"
        Me.LabelX36.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3op1
        '
        Me.sel3op1.DisplayMember = "Text"
        Me.sel3op1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3op1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3op1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3op1.ForeColor = System.Drawing.Color.Black
        Me.sel3op1.FormattingEnabled = True
        Me.sel3op1.ItemHeight = 17
        Me.sel3op1.Items.AddRange(New Object() {Me.ComboItem42, Me.ComboItem43})
        Me.sel3op1.Location = New System.Drawing.Point(247, 25)
        Me.sel3op1.Name = "sel3op1"
        Me.sel3op1.Size = New System.Drawing.Size(64, 23)
        Me.sel3op1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3op1.TabIndex = 504
        Me.sel3op1.Text = "=>"
        '
        'ComboItem42
        '
        Me.ComboItem42.Text = "=>"
        '
        'ComboItem43
        '
        Me.ComboItem43.Text = "<"
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX37.Location = New System.Drawing.Point(315, 1)
        Me.LabelX37.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(80, 20)
        Me.LabelX37.TabIndex = 532
        Me.LabelX37.Text = "Odds"
        Me.LabelX37.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3on2
        '
        Me.sel3on2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel3on2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3on2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3on2.Location = New System.Drawing.Point(11, 56)
        Me.sel3on2.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel3on2.Name = "sel3on2"
        Me.sel3on2.Size = New System.Drawing.Size(52, 24)
        Me.sel3on2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3on2.TabIndex = 550
        Me.sel3on2.Text = "2"
        '
        'sel3op2
        '
        Me.sel3op2.DisplayMember = "Text"
        Me.sel3op2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3op2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3op2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3op2.ForeColor = System.Drawing.Color.Black
        Me.sel3op2.FormattingEnabled = True
        Me.sel3op2.ItemHeight = 17
        Me.sel3op2.Items.AddRange(New Object() {Me.ComboItem44, Me.ComboItem45})
        Me.sel3op2.Location = New System.Drawing.Point(247, 56)
        Me.sel3op2.Name = "sel3op2"
        Me.sel3op2.Size = New System.Drawing.Size(64, 23)
        Me.sel3op2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3op2.TabIndex = 535
        Me.sel3op2.Text = "=>"
        '
        'ComboItem44
        '
        Me.ComboItem44.Text = "=>"
        '
        'ComboItem45
        '
        Me.ComboItem45.Text = "<"
        '
        'LabelX39
        '
        Me.LabelX39.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX39.Location = New System.Drawing.Point(244, 1)
        Me.LabelX39.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(70, 20)
        Me.LabelX39.TabIndex = 531
        Me.LabelX39.Text = "Operator"
        Me.LabelX39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX40
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.ForeColor = System.Drawing.Color.Black
        Me.LabelX40.Location = New System.Drawing.Point(70, 25)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(19, 24)
        Me.LabelX40.TabIndex = 533
        Me.LabelX40.Text = "IF"
        Me.LabelX40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX41
        '
        Me.LabelX41.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.Location = New System.Drawing.Point(93, 1)
        Me.LabelX41.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(150, 20)
        Me.LabelX41.TabIndex = 529
        Me.LabelX41.Text = "Market"
        Me.LabelX41.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel3market1
        '
        Me.sel3market1.DisplayMember = "Text"
        Me.sel3market1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3market1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3market1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel3market1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3market1.FormattingEnabled = True
        Me.sel3market1.ItemHeight = 17
        Me.sel3market1.Items.AddRange(New Object() {Me.ComboItem46, Me.ComboItem47, Me.ComboItem48})
        Me.sel3market1.Location = New System.Drawing.Point(96, 25)
        Me.sel3market1.Name = "sel3market1"
        Me.sel3market1.Size = New System.Drawing.Size(144, 23)
        Me.sel3market1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3market1.TabIndex = 528
        '
        'ComboItem46
        '
        Me.ComboItem46.Text = "Win Market"
        '
        'ComboItem47
        '
        Me.ComboItem47.Text = "Place Market"
        '
        'ComboItem48
        '
        Me.ComboItem48.Text = "Extra Place Market"
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX42.Location = New System.Drawing.Point(67, 1)
        Me.LabelX42.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(25, 20)
        Me.LabelX42.TabIndex = 559
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX43.Location = New System.Drawing.Point(396, 1)
        Me.LabelX43.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(47, 20)
        Me.LabelX43.TabIndex = 560
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 3
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx36, 1, 1)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(83, 223)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 3
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(444, 78)
        Me.TableLayoutPanel44.TabIndex = 638
        '
        'PanelEx36
        '
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx36.Controls.Add(Me.TableLayoutPanel45)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx36.Location = New System.Drawing.Point(23, 7)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 636
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 1
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.sel3place3, 0, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.LabelX106, 0, 0)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 2
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel45.TabIndex = 607
        '
        'sel3place3
        '
        Me.sel3place3.DisplayMember = "Text"
        Me.sel3place3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3place3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3place3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel3place3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3place3.FormattingEnabled = True
        Me.sel3place3.ItemHeight = 17
        Me.sel3place3.Items.AddRange(New Object() {Me.ComboItem113, Me.ComboItem114, Me.ComboItem115})
        Me.sel3place3.Location = New System.Drawing.Point(3, 35)
        Me.sel3place3.Name = "sel3place3"
        Me.sel3place3.Size = New System.Drawing.Size(218, 23)
        Me.sel3place3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3place3.TabIndex = 559
        '
        'ComboItem113
        '
        Me.ComboItem113.Text = "Win Market"
        '
        'ComboItem114
        '
        Me.ComboItem114.Text = "Place Market"
        '
        'ComboItem115
        '
        Me.ComboItem115.Text = "Extra Place Market"
        '
        'LabelX106
        '
        Me.LabelX106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX106.Location = New System.Drawing.Point(3, 3)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.Size = New System.Drawing.Size(218, 26)
        Me.LabelX106.TabIndex = 560
        Me.LabelX106.Text = "Place Dutch Stake Part in the :"
        Me.LabelX106.WordWrap = True
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 3
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.PanelEx8, 1, 1)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(583, 113)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 3
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel46.TabIndex = 639
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.TableLayoutPanel10)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 615
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.sel3place2, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX31, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel10.TabIndex = 607
        '
        'sel3place2
        '
        Me.sel3place2.DisplayMember = "Text"
        Me.sel3place2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel3place2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel3place2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel3place2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel3place2.FormattingEnabled = True
        Me.sel3place2.ItemHeight = 17
        Me.sel3place2.Items.AddRange(New Object() {Me.ComboItem33, Me.ComboItem34, Me.ComboItem35})
        Me.sel3place2.Location = New System.Drawing.Point(3, 35)
        Me.sel3place2.Name = "sel3place2"
        Me.sel3place2.Size = New System.Drawing.Size(218, 23)
        Me.sel3place2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel3place2.TabIndex = 559
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "Win Market"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "Place Market"
        '
        'ComboItem35
        '
        Me.ComboItem35.Text = "Extra Place Market"
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(3, 3)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(218, 26)
        Me.LabelX31.TabIndex = 560
        Me.LabelX31.Text = "Place Dutch Stake Part in the :"
        Me.LabelX31.WordWrap = True
        '
        'LabelX108
        '
        Me.LabelX108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX108.Location = New System.Drawing.Point(3, 3)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(74, 84)
        Me.LabelX108.TabIndex = 566
        Me.LabelX108.Text = "IF"
        '
        'LabelX118
        '
        Me.LabelX118.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX118.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX118.Location = New System.Drawing.Point(3, 223)
        Me.LabelX118.Name = "LabelX118"
        Me.LabelX118.Size = New System.Drawing.Size(74, 78)
        Me.LabelX118.TabIndex = 632
        Me.LabelX118.Text = "ELSE"
        '
        'LabelX119
        '
        Me.LabelX119.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX119.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX119.Location = New System.Drawing.Point(533, 3)
        Me.LabelX119.Name = "LabelX119"
        Me.LabelX119.Size = New System.Drawing.Size(44, 84)
        Me.LabelX119.TabIndex = 534
        Me.LabelX119.Text = "THEN "
        '
        'LabelX120
        '
        Me.LabelX120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX120.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX120.Location = New System.Drawing.Point(533, 113)
        Me.LabelX120.Name = "LabelX120"
        Me.LabelX120.Size = New System.Drawing.Size(44, 84)
        Me.LabelX120.TabIndex = 631
        Me.LabelX120.Text = "THEN "
        '
        'LabelX121
        '
        Me.LabelX121.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX121.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX121.Location = New System.Drawing.Point(3, 113)
        Me.LabelX121.Name = "LabelX121"
        Me.LabelX121.Size = New System.Drawing.Size(74, 84)
        Me.LabelX121.TabIndex = 561
        Me.LabelX121.Text = "ELSE IF"
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel49.ColumnCount = 6
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX122, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3odds3, 4, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3market4, 2, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3on3, 0, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3odds4, 4, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX123, 1, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX124, 5, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3op3, 3, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX125, 4, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3on4, 0, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3op4, 3, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX126, 3, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX127, 1, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX128, 2, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.sel3market3, 2, 1)
    End Sub

End Class
