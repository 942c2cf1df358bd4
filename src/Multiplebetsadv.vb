Partial Public Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.PanelEx39, 1, 1)
        Me.TableLayoutPanel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(83, 223)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 3
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(444, 78)
        Me.TableLayoutPanel52.TabIndex = 638
        '
        'PanelEx39
        '
        Me.PanelEx39.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx39.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx39.Controls.Add(Me.TableLayoutPanel53)
        Me.PanelEx39.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx39.Location = New System.Drawing.Point(23, 7)
        Me.PanelEx39.Name = "PanelEx39"
        Me.PanelEx39.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx39.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx39.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx39.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx39.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx39.Style.GradientAngle = 90
        Me.PanelEx39.TabIndex = 636
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.ColumnCount = 1
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.sel4place3, 0, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.LabelX132, 0, 0)
        Me.TableLayoutPanel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 2
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel53.TabIndex = 607
        '
        'sel4place3
        '
        Me.sel4place3.DisplayMember = "Text"
        Me.sel4place3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4place3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4place3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel4place3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4place3.FormattingEnabled = True
        Me.sel4place3.ItemHeight = 17
        Me.sel4place3.Items.AddRange(New Object() {Me.ComboItem142, Me.ComboItem143, Me.ComboItem144})
        Me.sel4place3.Location = New System.Drawing.Point(3, 35)
        Me.sel4place3.Name = "sel4place3"
        Me.sel4place3.Size = New System.Drawing.Size(218, 23)
        Me.sel4place3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4place3.TabIndex = 559
        '
        'ComboItem142
        '
        Me.ComboItem142.Text = "Win Market"
        '
        'ComboItem143
        '
        Me.ComboItem143.Text = "Place Market"
        '
        'ComboItem144
        '
        Me.ComboItem144.Text = "Extra Place Market"
        '
        'LabelX132
        '
        Me.LabelX132.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX132.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX132.Location = New System.Drawing.Point(3, 3)
        Me.LabelX132.Name = "LabelX132"
        Me.LabelX132.Size = New System.Drawing.Size(218, 26)
        Me.LabelX132.TabIndex = 560
        Me.LabelX132.Text = "Place Dutch Stake Part in the :"
        Me.LabelX132.WordWrap = True
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.ColumnCount = 3
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx14, 1, 1)
        Me.TableLayoutPanel54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(583, 113)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 3
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel54.TabIndex = 639
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.TableLayoutPanel15)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 615
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.sel4place2, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.LabelX48, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel15.TabIndex = 607
        '
        'sel4place2
        '
        Me.sel4place2.DisplayMember = "Text"
        Me.sel4place2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4place2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4place2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel4place2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4place2.FormattingEnabled = True
        Me.sel4place2.ItemHeight = 17
        Me.sel4place2.Items.AddRange(New Object() {Me.ComboItem49, Me.ComboItem50, Me.ComboItem51})
        Me.sel4place2.Location = New System.Drawing.Point(3, 35)
        Me.sel4place2.Name = "sel4place2"
        Me.sel4place2.Size = New System.Drawing.Size(218, 23)
        Me.sel4place2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4place2.TabIndex = 559
        '
        'ComboItem49
        '
        Me.ComboItem49.Text = "Win Market"
        '
        'ComboItem50
        '
        Me.ComboItem50.Text = "Place Market"
        '
        'ComboItem51
        '
        Me.ComboItem51.Text = "Extra Place Market"
        '
        'LabelX48
        '
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.Location = New System.Drawing.Point(3, 3)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(218, 26)
        Me.LabelX48.TabIndex = 560
        Me.LabelX48.Text = "Place Dutch Stake Part in the :"
        Me.LabelX48.WordWrap = True
        '
        'LabelX134
        '
        Me.LabelX134.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX134.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX134.Location = New System.Drawing.Point(3, 3)
        Me.LabelX134.Name = "LabelX134"
        Me.LabelX134.Size = New System.Drawing.Size(74, 84)
        Me.LabelX134.TabIndex = 566
        Me.LabelX134.Text = "IF"
        '
        'LabelX144
        '
        Me.LabelX144.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX144.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX144.Location = New System.Drawing.Point(3, 223)
        Me.LabelX144.Name = "LabelX144"
        Me.LabelX144.Size = New System.Drawing.Size(74, 78)
        Me.LabelX144.TabIndex = 632
        Me.LabelX144.Text = "ELSE"
        '
        'LabelX145
        '
        Me.LabelX145.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX145.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX145.Location = New System.Drawing.Point(533, 3)
        Me.LabelX145.Name = "LabelX145"
        Me.LabelX145.Size = New System.Drawing.Size(44, 84)
        Me.LabelX145.TabIndex = 534
        Me.LabelX145.Text = "THEN "
        '
        'LabelX146
        '
        Me.LabelX146.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX146.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX146.Location = New System.Drawing.Point(533, 113)
        Me.LabelX146.Name = "LabelX146"
        Me.LabelX146.Size = New System.Drawing.Size(44, 84)
        Me.LabelX146.TabIndex = 631
        Me.LabelX146.Text = "THEN "
        '
        'LabelX147
        '
        Me.LabelX147.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX147.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX147.Location = New System.Drawing.Point(3, 113)
        Me.LabelX147.Name = "LabelX147"
        Me.LabelX147.Size = New System.Drawing.Size(74, 84)
        Me.LabelX147.TabIndex = 561
        Me.LabelX147.Text = "ELSE IF"
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel57.ColumnCount = 6
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX148, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4odds3, 4, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4market4, 2, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4on3, 0, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4odds4, 4, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX149, 1, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX150, 5, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4op3, 3, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX151, 4, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4on4, 0, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4op4, 3, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX152, 3, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX153, 1, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX154, 2, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.sel4market3, 2, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX155, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX156, 5, 0)
        Me.TableLayoutPanel57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(83, 113)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 3
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel57.TabIndex = 630
        '
        'LabelX148
        '
        Me.LabelX148.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX148.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX148.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX148.Location = New System.Drawing.Point(1, 1)
        Me.LabelX148.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX148.Name = "LabelX148"
        Me.LabelX148.Size = New System.Drawing.Size(65, 20)
        Me.LabelX148.TabIndex = 554
        Me.LabelX148.Text = "Enabled"
        Me.LabelX148.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4odds3
        '
        '
        '
        '
        Me.sel4odds3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel4odds3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel4odds3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel4odds3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4odds3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4odds3.Increment = 0.01R
        Me.sel4odds3.Location = New System.Drawing.Point(318, 25)
        Me.sel4odds3.MaxValue = 1000.0R
        Me.sel4odds3.MinValue = 1.01R
        Me.sel4odds3.Name = "sel4odds3"
        Me.sel4odds3.ShowUpDown = True
        Me.sel4odds3.Size = New System.Drawing.Size(74, 22)
        Me.sel4odds3.TabIndex = 506
        Me.sel4odds3.Value = 3.0R
        '
        'sel4market4
        '
        Me.sel4market4.DisplayMember = "Text"
        Me.sel4market4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4market4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4market4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel4market4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4market4.FormattingEnabled = True
        Me.sel4market4.ItemHeight = 17
        Me.sel4market4.Items.AddRange(New Object() {Me.ComboItem158, Me.ComboItem159, Me.ComboItem160})
        Me.sel4market4.Location = New System.Drawing.Point(96, 56)
        Me.sel4market4.Name = "sel4market4"
        Me.sel4market4.Size = New System.Drawing.Size(144, 23)
        Me.sel4market4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4market4.TabIndex = 537
        '
        'ComboItem158
        '
        Me.ComboItem158.Text = "Win Market"
        '
        'ComboItem159
        '
        Me.ComboItem159.Text = "Place Market"
        '
        'ComboItem160
        '
        Me.ComboItem160.Text = "Extra Place Market"
        '
        'sel4on3
        '
        Me.sel4on3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel4on3.Checked = True
        Me.sel4on3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel4on3.CheckValue = "Y"
        Me.sel4on3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4on3.Enabled = False
        Me.sel4on3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4on3.Location = New System.Drawing.Point(11, 25)
        Me.sel4on3.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel4on3.Name = "sel4on3"
        Me.sel4on3.Size = New System.Drawing.Size(52, 24)
        Me.sel4on3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4on3.TabIndex = 551
        Me.sel4on3.Text = "1"
        '
        'sel4odds4
        '
        '
        '
        '
        Me.sel4odds4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel4odds4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel4odds4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel4odds4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4odds4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4odds4.Increment = 0.01R
        Me.sel4odds4.Location = New System.Drawing.Point(318, 56)
        Me.sel4odds4.MaxValue = 1000.0R
        Me.sel4odds4.MinValue = 1.01R
        Me.sel4odds4.Name = "sel4odds4"
        Me.sel4odds4.ShowUpDown = True
        Me.sel4odds4.Size = New System.Drawing.Size(74, 22)
        Me.sel4odds4.TabIndex = 536
        Me.sel4odds4.Value = 3.0R
        '
        'LabelX149
        '
        Me.LabelX149.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX149.ForeColor = System.Drawing.Color.Black
        Me.LabelX149.Location = New System.Drawing.Point(70, 56)
        Me.LabelX149.Name = "LabelX149"
        Me.LabelX149.Size = New System.Drawing.Size(19, 24)
        Me.LabelX149.TabIndex = 538
        Me.LabelX149.Text = "IF"
        Me.LabelX149.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX150
        '
        Me.LabelX150.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX150.ForeColor = System.Drawing.Color.Black
        Me.LabelX150.Location = New System.Drawing.Point(399, 25)
        Me.LabelX150.Name = "LabelX150"
        Me.LabelX150.Size = New System.Drawing.Size(41, 24)
        Me.LabelX150.TabIndex = 555
        Me.LabelX150.Text = "AND"
        Me.LabelX150.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4op3
        '
        Me.sel4op3.DisplayMember = "Text"
        Me.sel4op3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4op3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4op3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4op3.ForeColor = System.Drawing.Color.Black
        Me.sel4op3.FormattingEnabled = True
        Me.sel4op3.ItemHeight = 17
        Me.sel4op3.Items.AddRange(New Object() {Me.ComboItem161, Me.ComboItem162})
        Me.sel4op3.Location = New System.Drawing.Point(247, 25)
        Me.sel4op3.Name = "sel4op3"
        Me.sel4op3.Size = New System.Drawing.Size(64, 23)
        Me.sel4op3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4op3.TabIndex = 504
        Me.sel4op3.Text = "=>"
        '
        'ComboItem161
        '
        Me.ComboItem161.Text = "=>"
        '
        'ComboItem162
        '
        Me.ComboItem162.Text = "<"
        '
        'LabelX151
        '
        Me.LabelX151.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX151.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX151.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX151.Location = New System.Drawing.Point(315, 1)
        Me.LabelX151.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX151.Name = "LabelX151"
        Me.LabelX151.Size = New System.Drawing.Size(80, 20)
        Me.LabelX151.TabIndex = 532
        Me.LabelX151.Text = "Odds"
        Me.LabelX151.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4on4
        '
        Me.sel4on4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel4on4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4on4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4on4.Location = New System.Drawing.Point(11, 56)
        Me.sel4on4.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel4on4.Name = "sel4on4"
        Me.sel4on4.Size = New System.Drawing.Size(52, 24)
        Me.sel4on4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4on4.TabIndex = 550
        Me.sel4on4.Text = "2"
        '
        'sel4op4
        '
        Me.sel4op4.DisplayMember = "Text"
        Me.sel4op4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4op4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4op4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4op4.ForeColor = System.Drawing.Color.Black
        Me.sel4op4.FormattingEnabled = True
        Me.sel4op4.ItemHeight = 17
        Me.sel4op4.Items.AddRange(New Object() {Me.ComboItem163, Me.ComboItem164})
        Me.sel4op4.Location = New System.Drawing.Point(247, 56)
        Me.sel4op4.Name = "sel4op4"
        Me.sel4op4.Size = New System.Drawing.Size(64, 23)
        Me.sel4op4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4op4.TabIndex = 535
        Me.sel4op4.Text = "=>"
        '
        'ComboItem163
        '
        Me.ComboItem163.Text = "=>"
        '
        'ComboItem164
        '
        Me.ComboItem164.Text = "<"
        '
        'LabelX152
        '
        Me.LabelX152.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX152.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX152.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX152.Location = New System.Drawing.Point(244, 1)
        Me.LabelX152.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX152.Name = "LabelX152"
        Me.LabelX152.Size = New System.Drawing.Size(70, 20)
        Me.LabelX152.TabIndex = 531
        Me.LabelX152.Text = "Operator"
        Me.LabelX152.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX153
        '
        Me.LabelX153.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX153.ForeColor = System.Drawing.Color.Black
        Me.LabelX153.Location = New System.Drawing.Point(70, 25)
        Me.LabelX153.Name = "LabelX153"
        Me.LabelX153.Size = New System.Drawing.Size(19, 24)
        Me.LabelX153.TabIndex = 533
        Me.LabelX153.Text = "IF"
        Me.LabelX153.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX154
        '
        Me.LabelX154.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX154.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX154.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX154.Location = New System.Drawing.Point(93, 1)
        Me.LabelX154.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX154.Name = "LabelX154"
        Me.LabelX154.Size = New System.Drawing.Size(150, 20)
        Me.LabelX154.TabIndex = 529
        Me.LabelX154.Text = "Market"
        Me.LabelX154.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel4market3
        '
        Me.sel4market3.DisplayMember = "Text"
        Me.sel4market3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel4market3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel4market3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel4market3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel4market3.FormattingEnabled = True
        Me.sel4market3.ItemHeight = 17
        Me.sel4market3.Items.AddRange(New Object() {Me.ComboItem165, Me.ComboItem166, Me.ComboItem167})
        Me.sel4market3.Location = New System.Drawing.Point(96, 25)
        Me.sel4market3.Name = "sel4market3"
        Me.sel4market3.Size = New System.Drawing.Size(144, 23)
        Me.sel4market3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel4market3.TabIndex = 528
        '
        'ComboItem165
        '
        Me.ComboItem165.Text = "Win Market"
        '
        'ComboItem166
        '
        Me.ComboItem166.Text = "Place Market"
        '
        'ComboItem167
        '
        Me.ComboItem167.Text = "Extra Place Market"
        '
        'LabelX155
        '
        Me.LabelX155.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX155.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX155.Location = New System.Drawing.Point(67, 1)
        Me.LabelX155.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX155.Name = "LabelX155"
        Me.LabelX155.Size = New System.Drawing.Size(25, 20)
        Me.LabelX155.TabIndex = 559
        '
        'LabelX156
        '
        Me.LabelX156.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX156.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX156.Location = New System.Drawing.Point(396, 1)
        Me.LabelX156.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX156.Name = "LabelX156"
        Me.LabelX156.Size = New System.Drawing.Size(47, 20)
        Me.LabelX156.TabIndex = 560
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel14.SetColumnSpan(Me.PanelEx16, 3)
        Me.PanelEx16.Controls.Add(Me.TableLayoutPanel18)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx16.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(952, 25)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 0
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX63, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(952, 25)
        Me.TableLayoutPanel18.TabIndex = 137
        '
        'LabelX63
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX63.Location = New System.Drawing.Point(0, 0)
        Me.LabelX63.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.PaddingLeft = 5
        Me.LabelX63.Size = New System.Drawing.Size(952, 25)
        Me.LabelX63.TabIndex = 0
        Me.LabelX63.Text = "4nd Lowest Odds Selection"
        Me.LabelX63.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 1
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(951, 25)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx18.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 2
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(1, 349)
        Me.PanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(950, 1)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 3
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 3
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx22, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx23, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx24, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx25, 1, 2)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 3
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(952, 350)
        Me.TableLayoutPanel20.TabIndex = 174
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.PanelEx21)
        Me.Panel4.Controls.Add(Me.LabelX78)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 25)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(950, 324)
        Me.Panel4.TabIndex = 0
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.TableLayoutPanel22)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Location = New System.Drawing.Point(90, 13)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(212, 59)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 608
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.sel5place, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX65, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(212, 59)
        Me.TableLayoutPanel22.TabIndex = 607
        '
        'sel5place
        '
        Me.sel5place.DisplayMember = "Text"
        Me.sel5place.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel5place.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel5place.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel5place.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel5place.FormattingEnabled = True
        Me.sel5place.ItemHeight = 17
        Me.sel5place.Items.AddRange(New Object() {Me.ComboItem68, Me.ComboItem69, Me.ComboItem70})
        Me.sel5place.Location = New System.Drawing.Point(3, 32)
        Me.sel5place.Name = "sel5place"
        Me.sel5place.Size = New System.Drawing.Size(206, 23)
        Me.sel5place.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel5place.TabIndex = 559
        '
        'ComboItem68
        '
        Me.ComboItem68.Text = "Win Market"
        '
        'ComboItem69
        '
        Me.ComboItem69.Text = "Place Market"
        '
        'ComboItem70
        '
        Me.ComboItem70.Text = "Extra Place Market"
        '
        'LabelX65
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX65.Location = New System.Drawing.Point(3, 3)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(206, 23)
        Me.LabelX65.TabIndex = 560
        Me.LabelX65.Text = "Place Dutch Stake Part in the :"
        Me.LabelX65.WordWrap = True
        '
        'LabelX78
        '
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX78.Location = New System.Drawing.Point(30, 13)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(41, 23)
        Me.LabelX78.TabIndex = 534
        Me.LabelX78.Text = "THEN "
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel20.SetColumnSpan(Me.PanelEx22, 3)
        Me.PanelEx22.Controls.Add(Me.TableLayoutPanel24)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx22.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(952, 25)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 0
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 1
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX79, 0, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(952, 25)
        Me.TableLayoutPanel24.TabIndex = 137
        '
        'LabelX79
        '
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX79.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX79.Location = New System.Drawing.Point(0, 0)
        Me.LabelX79.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.PaddingLeft = 5
        Me.LabelX79.Size = New System.Drawing.Size(952, 25)
        Me.LabelX79.TabIndex = 0
        Me.LabelX79.Text = "All Other Selections"
        Me.LabelX79.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx23.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx23.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 1
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(951, 25)
        Me.PanelEx24.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx24.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 2
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(1, 349)
        Me.PanelEx25.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(950, 1)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx25.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    End Sub

End Class
