Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel5.TabIndex = 603
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(1, 1)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(65, 20)
        Me.LabelX3.TabIndex = 554
        Me.LabelX3.Text = "Enabled"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1odds1
        Me.sel1odds1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel1odds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1odds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel1odds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1odds1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1odds1.Increment = 0.01R
        Me.sel1odds1.Location = New System.Drawing.Point(318, 25)
        Me.sel1odds1.MaxValue = 1000.0R
        Me.sel1odds1.MinValue = 1.01R
        Me.sel1odds1.Name = "sel1odds1"
        Me.sel1odds1.ShowUpDown = True
        Me.sel1odds1.Size = New System.Drawing.Size(74, 22)
        Me.sel1odds1.TabIndex = 506
        Me.sel1odds1.Value = 3.0R
        'sel1market2
        Me.sel1market2.DisplayMember = "Text"
        Me.sel1market2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1market2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1market2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1market2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1market2.FormattingEnabled = True
        Me.sel1market2.ItemHeight = 17
        Me.sel1market2.Items.AddRange(New Object() {Me.ComboItem12, Me.ComboItem13, Me.ComboItem14})
        Me.sel1market2.Location = New System.Drawing.Point(96, 56)
        Me.sel1market2.Name = "sel1market2"
        Me.sel1market2.Size = New System.Drawing.Size(144, 23)
        Me.sel1market2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1market2.TabIndex = 537
        'ComboItem12
        Me.ComboItem12.Text = "Win Market"
        'ComboItem13
        Me.ComboItem13.Text = "Place Market"
        'ComboItem14
        Me.ComboItem14.Text = "Extra Place Market"
        'sel1on1
        Me.sel1on1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1on1.Checked = True
        Me.sel1on1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel1on1.CheckValue = "Y"
        Me.sel1on1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1on1.Enabled = False
        Me.sel1on1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1on1.Location = New System.Drawing.Point(11, 25)
        Me.sel1on1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel1on1.Name = "sel1on1"
        Me.sel1on1.Size = New System.Drawing.Size(52, 24)
        Me.sel1on1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1on1.TabIndex = 551
        Me.sel1on1.Text = "1"
        'sel1odds2
        Me.sel1odds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel1odds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1odds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel1odds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1odds2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1odds2.Increment = 0.01R
        Me.sel1odds2.Location = New System.Drawing.Point(318, 56)
        Me.sel1odds2.MaxValue = 1000.0R
        Me.sel1odds2.MinValue = 1.01R
        Me.sel1odds2.Name = "sel1odds2"
        Me.sel1odds2.ShowUpDown = True
        Me.sel1odds2.Size = New System.Drawing.Size(74, 22)
        Me.sel1odds2.TabIndex = 536
        Me.sel1odds2.Value = 3.0R
        'LabelX9
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(70, 56)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(19, 24)
        Me.LabelX9.TabIndex = 538
        Me.LabelX9.Text = "IF"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX12
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(399, 25)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(41, 24)
        Me.LabelX12.TabIndex = 555
        Me.LabelX12.Text = "AND"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1op1
        Me.sel1op1.DisplayMember = "Text"
        Me.sel1op1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1op1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1op1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1op1.ForeColor = System.Drawing.Color.Black
        Me.sel1op1.FormattingEnabled = True
        Me.sel1op1.ItemHeight = 17
        Me.sel1op1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.sel1op1.Location = New System.Drawing.Point(247, 25)
        Me.sel1op1.Name = "sel1op1"
        Me.sel1op1.Size = New System.Drawing.Size(64, 23)
        Me.sel1op1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1op1.TabIndex = 504
        Me.sel1op1.Text = "=>"
        'ComboItem1
        Me.ComboItem1.Text = "=>"
        'ComboItem2
        Me.ComboItem2.Text = "<"
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(315, 1)
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(80, 20)
        Me.LabelX5.TabIndex = 532
        Me.LabelX5.Text = "Odds"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1on2
        Me.sel1on2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1on2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1on2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1on2.Location = New System.Drawing.Point(11, 56)
        Me.sel1on2.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel1on2.Name = "sel1on2"
        Me.sel1on2.Size = New System.Drawing.Size(52, 24)
        Me.sel1on2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1on2.TabIndex = 550
        Me.sel1on2.Text = "2"
        'sel1op2
        Me.sel1op2.DisplayMember = "Text"
        Me.sel1op2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1op2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1op2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1op2.ForeColor = System.Drawing.Color.Black
        Me.sel1op2.FormattingEnabled = True
        Me.sel1op2.ItemHeight = 17
        Me.sel1op2.Items.AddRange(New Object() {Me.ComboItem15, Me.ComboItem16})
        Me.sel1op2.Location = New System.Drawing.Point(247, 56)
        Me.sel1op2.Name = "sel1op2"
        Me.sel1op2.Size = New System.Drawing.Size(64, 23)
        Me.sel1op2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1op2.TabIndex = 535
        Me.sel1op2.Text = "=>"
        'ComboItem15
        Me.ComboItem15.Text = "=>"
        'ComboItem16
        Me.ComboItem16.Text = "<"
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(244, 1)
        Me.LabelX4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(70, 20)
        Me.LabelX4.TabIndex = 531
        Me.LabelX4.Text = "Operator"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX6
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(70, 25)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(19, 24)
        Me.LabelX6.TabIndex = 533
        Me.LabelX6.Text = "IF"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(93, 1)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(150, 20)
        Me.LabelX2.TabIndex = 529
        Me.LabelX2.Text = "Market"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1market1
        Me.sel1market1.DisplayMember = "Text"
        Me.sel1market1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1market1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1market1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1market1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1market1.FormattingEnabled = True
        Me.sel1market1.ItemHeight = 17
        Me.sel1market1.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10, Me.ComboItem11})
        Me.sel1market1.Location = New System.Drawing.Point(96, 25)
        Me.sel1market1.Name = "sel1market1"
        Me.sel1market1.Size = New System.Drawing.Size(144, 23)
        Me.sel1market1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1market1.TabIndex = 528
        'ComboItem9
        Me.ComboItem9.Text = "Win Market"
        'ComboItem10
        Me.ComboItem10.Text = "Place Market"
        'ComboItem11
        Me.ComboItem11.Text = "Extra Place Market"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Location = New System.Drawing.Point(67, 1)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(25, 20)
        Me.LabelX1.TabIndex = 559
        'LabelX38
        Me.LabelX38.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX38.Location = New System.Drawing.Point(396, 1)
        Me.LabelX38.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(47, 20)
        Me.LabelX38.TabIndex = 560
        'LabelX77
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX77.Location = New System.Drawing.Point(3, 223)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(74, 78)
        Me.LabelX77.TabIndex = 632
        Me.LabelX77.Text = "ELSE"
        'LabelX7
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(533, 3)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(44, 84)
        Me.LabelX7.TabIndex = 534
        Me.LabelX7.Text = "THEN "
        'LabelX76
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX76.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX76.Location = New System.Drawing.Point(533, 113)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(44, 84)
        Me.LabelX76.TabIndex = 631
        Me.LabelX76.Text = "THEN "
        'LabelX8
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(3, 113)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(74, 84)
        Me.LabelX8.TabIndex = 561
        Me.LabelX8.Text = "ELSE IF"
        'TableLayoutPanel21
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel21.ColumnCount = 6
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX66, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1odds3, 4, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1market4, 2, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1on3, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1odds4, 4, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX67, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX69, 5, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1op3, 3, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX70, 4, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1on4, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1op4, 3, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX71, 3, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX72, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX73, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.sel1market3, 2, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX74, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX75, 5, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(83, 113)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 3
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel21.TabIndex = 630
        'LabelX66
        Me.LabelX66.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX66.Location = New System.Drawing.Point(1, 1)
        Me.LabelX66.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(65, 20)
        Me.LabelX66.TabIndex = 554
        Me.LabelX66.Text = "Enabled"
        Me.LabelX66.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1odds3
        Me.sel1odds3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel1odds3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1odds3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel1odds3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1odds3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1odds3.Increment = 0.01R
        Me.sel1odds3.Location = New System.Drawing.Point(318, 25)
        Me.sel1odds3.MaxValue = 1000.0R
        Me.sel1odds3.MinValue = 1.01R
        Me.sel1odds3.Name = "sel1odds3"
        Me.sel1odds3.ShowUpDown = True
        Me.sel1odds3.Size = New System.Drawing.Size(74, 22)
        Me.sel1odds3.TabIndex = 506
        Me.sel1odds3.Value = 3.0R
        'sel1market4
        Me.sel1market4.DisplayMember = "Text"
        Me.sel1market4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1market4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1market4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1market4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1market4.FormattingEnabled = True
        Me.sel1market4.ItemHeight = 17
        Me.sel1market4.Items.AddRange(New Object() {Me.ComboItem65, Me.ComboItem66, Me.ComboItem67})
        Me.sel1market4.Location = New System.Drawing.Point(96, 56)
        Me.sel1market4.Name = "sel1market4"
        Me.sel1market4.Size = New System.Drawing.Size(144, 23)
        Me.sel1market4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1market4.TabIndex = 537
        'ComboItem65
        Me.ComboItem65.Text = "Win Market"
        'ComboItem66
        Me.ComboItem66.Text = "Place Market"
        'ComboItem67
        Me.ComboItem67.Text = "Extra Place Market"
        'sel1on3
        Me.sel1on3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1on3.Checked = True
        Me.sel1on3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel1on3.CheckValue = "Y"
        Me.sel1on3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1on3.Enabled = False
        Me.sel1on3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1on3.Location = New System.Drawing.Point(11, 25)
        Me.sel1on3.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel1on3.Name = "sel1on3"
        Me.sel1on3.Size = New System.Drawing.Size(52, 24)
        Me.sel1on3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1on3.TabIndex = 551
        Me.sel1on3.Text = "1"
        'sel1odds4
        Me.sel1odds4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel1odds4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1odds4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel1odds4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1odds4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1odds4.Increment = 0.01R
        Me.sel1odds4.Location = New System.Drawing.Point(318, 56)
        Me.sel1odds4.MaxValue = 1000.0R
        Me.sel1odds4.MinValue = 1.01R
        Me.sel1odds4.Name = "sel1odds4"
        Me.sel1odds4.ShowUpDown = True
        Me.sel1odds4.Size = New System.Drawing.Size(74, 22)
        Me.sel1odds4.TabIndex = 536
        Me.sel1odds4.Value = 3.0R
        'LabelX67
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX67.ForeColor = System.Drawing.Color.Black
        Me.LabelX67.Location = New System.Drawing.Point(70, 56)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(19, 24)
        Me.LabelX67.TabIndex = 538
        Me.LabelX67.Text = "IF"
        Me.LabelX67.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX69
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX69.ForeColor = System.Drawing.Color.Black
        Me.LabelX69.Location = New System.Drawing.Point(399, 25)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(41, 24)
        Me.LabelX69.TabIndex = 555
        Me.LabelX69.Text = "AND"
        Me.LabelX69.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1op3
        Me.sel1op3.DisplayMember = "Text"
        Me.sel1op3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1op3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1op3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1op3.ForeColor = System.Drawing.Color.Black
        Me.sel1op3.FormattingEnabled = True
        Me.sel1op3.ItemHeight = 17
        Me.sel1op3.Items.AddRange(New Object() {Me.ComboItem71, Me.ComboItem72})
        Me.sel1op3.Location = New System.Drawing.Point(247, 25)
        Me.sel1op3.Name = "sel1op3"
        Me.sel1op3.Size = New System.Drawing.Size(64, 23)
        Me.sel1op3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1op3.TabIndex = 504
        Me.sel1op3.Text = "=>"
        'ComboItem71
        Me.ComboItem71.Text = "=>"
        'ComboItem72
        Me.ComboItem72.Text = "<"
        'LabelX70
        Me.LabelX70.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX70.Location = New System.Drawing.Point(315, 1)
        Me.LabelX70.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(80, 20)
        Me.LabelX70.TabIndex = 532
        Me.LabelX70.Text = "Odds"
        Me.LabelX70.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1on4
        Me.sel1on4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel1on4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1on4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1on4.Location = New System.Drawing.Point(11, 56)
        Me.sel1on4.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel1on4.Name = "sel1on4"
        Me.sel1on4.Size = New System.Drawing.Size(52, 24)
        Me.sel1on4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1on4.TabIndex = 550
        Me.sel1on4.Text = "2"
        'sel1op4
        Me.sel1op4.DisplayMember = "Text"
        Me.sel1op4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1op4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1op4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1op4.ForeColor = System.Drawing.Color.Black
        Me.sel1op4.FormattingEnabled = True
        Me.sel1op4.ItemHeight = 17
        Me.sel1op4.Items.AddRange(New Object() {Me.ComboItem73, Me.ComboItem74})
        Me.sel1op4.Location = New System.Drawing.Point(247, 56)
        Me.sel1op4.Name = "sel1op4"
        Me.sel1op4.Size = New System.Drawing.Size(64, 23)
        Me.sel1op4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1op4.TabIndex = 535
        Me.sel1op4.Text = "=>"
        'ComboItem73
        Me.ComboItem73.Text = "=>"
        'ComboItem74
        Me.ComboItem74.Text = "<"
        'LabelX71
        Me.LabelX71.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX71.Location = New System.Drawing.Point(244, 1)
        Me.LabelX71.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(70, 20)
        Me.LabelX71.TabIndex = 531
        Me.LabelX71.Text = "Operator"
        Me.LabelX71.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX72
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.ForeColor = System.Drawing.Color.Black
        Me.LabelX72.Location = New System.Drawing.Point(70, 25)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(19, 24)
        Me.LabelX72.TabIndex = 533
        Me.LabelX72.Text = "IF"
        Me.LabelX72.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX73
        Me.LabelX73.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX73.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX73.Location = New System.Drawing.Point(93, 1)
        Me.LabelX73.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(150, 20)
        Me.LabelX73.TabIndex = 529
        Me.LabelX73.Text = "Market"
        Me.LabelX73.TextAlignment = System.Drawing.StringAlignment.Center
        'sel1market3
        Me.sel1market3.DisplayMember = "Text"
        Me.sel1market3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1market3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1market3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1market3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1market3.FormattingEnabled = True
        Me.sel1market3.ItemHeight = 17
        Me.sel1market3.Items.AddRange(New Object() {Me.ComboItem75, Me.ComboItem76, Me.ComboItem77})
        Me.sel1market3.Location = New System.Drawing.Point(96, 25)
        Me.sel1market3.Name = "sel1market3"
        Me.sel1market3.Size = New System.Drawing.Size(144, 23)
        Me.sel1market3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.sel1market3.TabIndex = 528
        'ComboItem75
        Me.ComboItem75.Text = "Win Market"
        'ComboItem76
        Me.ComboItem76.Text = "Place Market"
        'ComboItem77
        Me.ComboItem77.Text = "Extra Place Market"
        'LabelX74
        Me.LabelX74.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX74.Location = New System.Drawing.Point(67, 1)
        Me.LabelX74.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(25, 20)
        Me.LabelX74.TabIndex = 559
        'LabelX75
        Me.LabelX75.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX75.Location = New System.Drawing.Point(396, 1)
        Me.LabelX75.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(47, 20)
        Me.LabelX75.TabIndex = 560
        'PanelEx27
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.TableLayoutPanel7.SetColumnSpan(Me.PanelEx27, 3)
        Me.PanelEx27.Controls.Add(Me.TableLayoutPanel28)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx27.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(952, 25)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 0
        'TableLayoutPanel28
        Me.TableLayoutPanel28.ColumnCount = 1
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.autolist, 0, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(952, 25)
        Me.TableLayoutPanel28.TabIndex = 137
        'autolist
        Me.autolist.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autolist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autolist.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autolist.Location = New System.Drawing.Point(0, 0)
        Me.autolist.Margin = New System.Windows.Forms.Padding(0)
        Me.autolist.Name = "autolist"
        Me.autolist.PaddingLeft = 5
        Me.autolist.Size = New System.Drawing.Size(952, 25)
        Me.autolist.TabIndex = 0
        Me.autolist.Text = "Lowest Odds Selection Criteria "
        Me.autolist.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx28
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx28.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 1
        'PanelEx29
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(951, 25)
        Me.PanelEx29.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(1, 324)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx29.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 2
        'PanelEx30
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(1, 349)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(950, 1)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx30.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 3
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx6, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx7, 1, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(952, 350)
        Me.TableLayoutPanel2.TabIndex = 171
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel29)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 25)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(950, 324)
        Me.Panel1.TabIndex = 0
        'TableLayoutPanel29
        Me.TableLayoutPanel29.ColumnCount = 4
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 450.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel34, 3, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel36, 1, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel38, 3, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.LabelX82, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.LabelX92, 0, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.LabelX93, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.LabelX94, 2, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.LabelX95, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel41, 1, 2)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 5
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(930, 304)
        Me.TableLayoutPanel29.TabIndex = 638
        'TableLayoutPanel34
        Me.TableLayoutPanel34.ColumnCount = 3
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.PanelEx3, 1, 1)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(583, 3)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 3
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel34.TabIndex = 640
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 608
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.sel2place1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelX14, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel4.TabIndex = 607
        'sel2place1
        Me.sel2place1.DisplayMember = "Text"
    End Sub
End Class
