Partial Class editstaking
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.iplan2a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan2a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan2a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan2a.Location = New System.Drawing.Point(-25, 107)
        Me.iplan2a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan2a.MaxValue = 1000
        Me.iplan2a.MinValue = -1000
        Me.iplan2a.Name = "iplan2a"
        Me.iplan2a.ShowUpDown = True
        Me.iplan2a.Size = New System.Drawing.Size(338, 25)
        Me.iplan2a.TabIndex = 10
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(1, 170)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(1, 36)
        Me.Label59.TabIndex = 345
        Me.Label59.Text = "IF Last 30 Bets Strike Rate > Expected"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(1, 133)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(1, 36)
        Me.Label57.TabIndex = 344
        Me.Label57.Text = "IF Last 20 Bets Strike Rate > Expected"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(1, 96)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(1, 36)
        Me.Label55.TabIndex = 343
        Me.Label55.Text = "IF Last 10 Bets Strike Rate > Expected"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(1, 59)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(1, 36)
        Me.Label52.TabIndex = 342
        Me.Label52.Text = "IF Overall Strike Rate > Expected"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iplan1a
        '
        Me.iplan1a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan1a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan1a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan1a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan1a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan1a.Location = New System.Drawing.Point(-25, 37)
        Me.iplan1a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan1a.MaxValue = 1000
        Me.iplan1a.MinValue = -1000
        Me.iplan1a.Name = "iplan1a"
        Me.iplan1a.ShowUpDown = True
        Me.iplan1a.Size = New System.Drawing.Size(338, 25)
        Me.iplan1a.TabIndex = 9
        '
        'SuperTabItem23
        '
        Me.SuperTabItem23.AttachedControl = Me.SuperTabControlPanel23
        Me.SuperTabItem23.GlobalItem = False
        Me.SuperTabItem23.Name = "SuperTabItem23"
        Me.SuperTabItem23.Text = "i-TSM Plan"
        '
        'SuperTabControlPanel14
        '
        Me.SuperTabControlPanel14.Controls.Add(Me.Panel22)
        Me.SuperTabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel14.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel14.Name = "SuperTabControlPanel14"
        Me.SuperTabControlPanel14.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel14.TabIndex = 0
        Me.SuperTabControlPanel14.TabItem = Me.SuperTabItem14
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.Controls.Add(Me.TableLayoutPanel38)
        Me.Panel22.Controls.Add(Me.TableLayoutPanel37)
        Me.Panel22.Controls.Add(Me.TableLayoutPanel36)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(722, 321)
        Me.Panel22.TabIndex = 2
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 1
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.linfdayv, 0, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.linflink, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.upxi, 0, 1)
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(385, 17)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 3
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(320, 110)
        Me.TableLayoutPanel38.TabIndex = 2
        '
        'linfdayv
        '
        Me.linfdayv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linfdayv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfdayv.Location = New System.Drawing.Point(3, 75)
        Me.linfdayv.Name = "linfdayv"
        Me.linfdayv.Size = New System.Drawing.Size(314, 32)
        Me.linfdayv.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.linfdayv.TabIndex = 2
        Me.linfdayv.Text = "Change the Multiplier Only at the End of a Day"
        '
        'linflink
        '
        Me.linflink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linflink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflink.Location = New System.Drawing.Point(3, 3)
        Me.linflink.Name = "linflink"
        Me.linflink.Size = New System.Drawing.Size(314, 30)
        Me.linflink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.linflink.TabIndex = 0
        Me.linflink.Text = "Link Initial Stake to Cumulative Total"
        '
        'upxi
        '
        Me.upxi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.upxi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.upxi.Location = New System.Drawing.Point(3, 39)
        Me.upxi.Name = "upxi"
        Me.upxi.Size = New System.Drawing.Size(314, 30)
        Me.upxi.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.upxi.TabIndex = 1
        Me.upxi.Text = "Use Whole Number Stakes Only"
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel37.ColumnCount = 3
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX40, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX39, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX94, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX95, 0, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX97, 0, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.linflosepoints, 2, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX96, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.linfwin, 1, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.linfwinpoints, 2, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.linflose, 1, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.linfmaxv, 2, 3)
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(21, 140)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 4
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(600, 160)
        Me.TableLayoutPanel37.TabIndex = 1
        '
        'LabelX40
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX40.Location = New System.Drawing.Point(352, 1)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(170, 30)
        Me.LabelX40.TabIndex = 0
        Me.LabelX40.Text = "Action"
        Me.LabelX40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX39
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX39.Location = New System.Drawing.Point(523, 1)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(90, 30)
        Me.LabelX39.TabIndex = 1
        Me.LabelX39.Text = "Points"
        Me.LabelX39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX94
        '
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX94.Location = New System.Drawing.Point(4, 32)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(337, 40)
        Me.LabelX94.TabIndex = 2
        Me.LabelX94.Text = "If Win"
        '
        'LabelX95
        '
        Me.LabelX95.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX95.Location = New System.Drawing.Point(4, 73)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(337, 40)
        Me.LabelX95.TabIndex = 3
        Me.LabelX95.Text = "If Lose"
        '
        'LabelX97
        '
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX97.Location = New System.Drawing.Point(4, 114)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(337, 40)
        Me.LabelX97.TabIndex = 4
        Me.LabelX97.Text = "Maximum Multiplier"
        '
        'linflosepoints
        '
        Me.linflosepoints.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.linflosepoints.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linflosepoints.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.linflosepoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflosepoints.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linflosepoints.Increment = 0.01R
        Me.linflosepoints.Location = New System.Drawing.Point(528, 78)
        Me.linflosepoints.Margin = New System.Windows.Forms.Padding(5)
        Me.linflosepoints.MaxValue = 1000.0R
        Me.linflosepoints.MinValue = 0.0R
        Me.linflosepoints.Name = "linflosepoints"
        Me.linflosepoints.Size = New System.Drawing.Size(80, 25)
        Me.linflosepoints.TabIndex = 8
        Me.linflosepoints.Value = 1.0R
        '
        'LabelX96
        '
        Me.LabelX96.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX96.Location = New System.Drawing.Point(4, 1)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.Size = New System.Drawing.Size(337, 30)
        Me.LabelX96.TabIndex = 5
        Me.LabelX96.Text = "Multiplier"
        '
        'linfwin
        '
        Me.linfwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfwin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.linfwin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfwin.FormattingEnabled = True
        Me.linfwin.Items.AddRange(New Object() {"Go Up", "Go Down"})
        Me.linfwin.Location = New System.Drawing.Point(357, 37)
        Me.linfwin.Margin = New System.Windows.Forms.Padding(5)
        Me.linfwin.Name = "linfwin"
        Me.linfwin.Size = New System.Drawing.Size(160, 25)
        Me.linfwin.TabIndex = 6
        '
        'linfwinpoints
        '
        Me.linfwinpoints.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.linfwinpoints.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linfwinpoints.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.linfwinpoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfwinpoints.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfwinpoints.Increment = 0.01R
        Me.linfwinpoints.Location = New System.Drawing.Point(528, 37)
        Me.linfwinpoints.Margin = New System.Windows.Forms.Padding(5)
        Me.linfwinpoints.MaxValue = 1000.0R
        Me.linfwinpoints.MinValue = 0.0R
        Me.linfwinpoints.Name = "linfwinpoints"
        Me.linfwinpoints.Size = New System.Drawing.Size(80, 25)
        Me.linfwinpoints.TabIndex = 7
        Me.linfwinpoints.Value = 1.0R
        '
        'linflose
        '
        Me.linflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.linflose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linflose.FormattingEnabled = True
        Me.linflose.Items.AddRange(New Object() {"Go Up", "Go Down"})
        Me.linflose.Location = New System.Drawing.Point(357, 78)
        Me.linflose.Margin = New System.Windows.Forms.Padding(5)
        Me.linflose.Name = "linflose"
        Me.linflose.Size = New System.Drawing.Size(160, 25)
        Me.linflose.TabIndex = 9
        '
        'linfmaxv
        '
        Me.linfmaxv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.linfmaxv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linfmaxv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.linfmaxv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfmaxv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfmaxv.Increment = 0.01R
        Me.linfmaxv.Location = New System.Drawing.Point(528, 119)
        Me.linfmaxv.Margin = New System.Windows.Forms.Padding(5)
        Me.linfmaxv.MaxValue = 1000000.0R
        Me.linfmaxv.MinValue = 1.0R
        Me.linfmaxv.Name = "linfmaxv"
        Me.linfmaxv.Size = New System.Drawing.Size(80, 25)
        Me.linfmaxv.TabIndex = 10
        Me.linfmaxv.Value = 10.0R
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 2
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.linfpercent, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.linfstartbank, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX92, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX93, 0, 1)
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(21, 17)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 2
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(319, 100)
        Me.TableLayoutPanel36.TabIndex = 0
        '
        'linfpercent
        '
        Me.linfpercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.linfpercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linfpercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.linfpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfpercent.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfpercent.Increment = 0.01R
        Me.linfpercent.Location = New System.Drawing.Point(224, 55)
        Me.linfpercent.Margin = New System.Windows.Forms.Padding(5)
        Me.linfpercent.MaxValue = 100.0R
        Me.linfpercent.MinValue = 0.01R
        Me.linfpercent.Name = "linfpercent"
        Me.linfpercent.Size = New System.Drawing.Size(90, 25)
        Me.linfpercent.TabIndex = 1
        Me.linfpercent.Value = 2.0R
        '
        'linfstartbank
        '
        Me.linfstartbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.linfstartbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.linfstartbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.linfstartbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfstartbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfstartbank.Increment = 0.01R
        Me.linfstartbank.Location = New System.Drawing.Point(224, 5)
        Me.linfstartbank.Margin = New System.Windows.Forms.Padding(5)
        Me.linfstartbank.MaxValue = 100000000.0R
        Me.linfstartbank.MinValue = 10.0R
        Me.linfstartbank.Name = "linfstartbank"
        Me.linfstartbank.Size = New System.Drawing.Size(90, 25)
        Me.linfstartbank.TabIndex = 0
        Me.linfstartbank.Value = 100.0R
        '
        'LabelX92
        '
        Me.LabelX92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX92.Location = New System.Drawing.Point(3, 3)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(213, 44)
        Me.LabelX92.TabIndex = 362
        Me.LabelX92.Text = "Start Bank"
        '
        'LabelX93
        '
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX93.Location = New System.Drawing.Point(3, 53)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(213, 44)
        Me.LabelX93.TabIndex = 363
        Me.LabelX93.Text = "Percent % to Bet"
        '
        'SuperTabItem14
        '
        Me.SuperTabItem14.AttachedControl = Me.SuperTabControlPanel14
        Me.SuperTabItem14.GlobalItem = False
        Me.SuperTabItem14.Name = "SuperTabItem14"
        Me.SuperTabItem14.Text = "Up X Down Y"
        '
        'SuperTabControlPanel22
        '
        Me.SuperTabControlPanel22.Controls.Add(Me.Panel31)
        Me.SuperTabControlPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel22.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel22.Name = "SuperTabControlPanel22"
        Me.SuperTabControlPanel22.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel22.TabIndex = 0
        Me.SuperTabControlPanel22.TabItem = Me.SuperTabItem22
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Controls.Add(Me.TableLayoutPanel45)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(722, 321)
        Me.Panel31.TabIndex = 2
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 2
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.onepointnegchecked, 0, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointbank, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointfixedtext, 1, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointper, 1, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointlink, 0, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointfixedchecked, 0, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.onepointoldchecked, 0, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.LabelX21, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.LabelX22, 0, 1)
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(182, 17)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 6
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(440, 245)
        Me.TableLayoutPanel45.TabIndex = 0
        '
        'onepointnegchecked
        '
        Me.onepointnegchecked.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel45.SetColumnSpan(Me.onepointnegchecked, 2)
        Me.onepointnegchecked.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointnegchecked.Location = New System.Drawing.Point(3, 208)
        Me.onepointnegchecked.Name = "onepointnegchecked"
        Me.onepointnegchecked.Size = New System.Drawing.Size(434, 29)
        Me.onepointnegchecked.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.onepointnegchecked.TabIndex = 6
        Me.onepointnegchecked.Text = "If Negative Debit Reached, Reset Debit to Zero"
        '
        'onepointbank
        '
        Me.onepointbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.onepointbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.onepointbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.onepointbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onepointbank.Increment = 0.01R
        Me.onepointbank.Location = New System.Drawing.Point(345, 5)
        Me.onepointbank.Margin = New System.Windows.Forms.Padding(5)
        Me.onepointbank.MaxValue = 100000000.0R
        Me.onepointbank.MinValue = 10.0R
        Me.onepointbank.Name = "onepointbank"
        Me.onepointbank.Size = New System.Drawing.Size(90, 25)
        Me.onepointbank.TabIndex = 0
        Me.onepointbank.Value = 100.0R
        '
        'onepointfixedtext
        '
        Me.onepointfixedtext.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.onepointfixedtext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.onepointfixedtext.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.onepointfixedtext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointfixedtext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onepointfixedtext.Increment = 0.01R
        Me.onepointfixedtext.Location = New System.Drawing.Point(345, 130)
        Me.onepointfixedtext.Margin = New System.Windows.Forms.Padding(5)
        Me.onepointfixedtext.MaxValue = 100000000.0R
        Me.onepointfixedtext.MinValue = 0.01R
        Me.onepointfixedtext.Name = "onepointfixedtext"
        Me.onepointfixedtext.Size = New System.Drawing.Size(90, 25)
        Me.onepointfixedtext.TabIndex = 4
        Me.onepointfixedtext.Value = 1.0R
        '
        'onepointper
        '
        Me.onepointper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.onepointper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.onepointper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.onepointper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointper.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onepointper.Increment = 0.01R
        Me.onepointper.Location = New System.Drawing.Point(345, 45)
        Me.onepointper.Margin = New System.Windows.Forms.Padding(5)
        Me.onepointper.MaxValue = 100.0R
        Me.onepointper.MinValue = 0.01R
        Me.onepointper.Name = "onepointper"
        Me.onepointper.Size = New System.Drawing.Size(90, 25)
        Me.onepointper.TabIndex = 1
        Me.onepointper.Value = 1.0R
        '
        'onepointlink
        '
        Me.onepointlink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel45.SetColumnSpan(Me.onepointlink, 2)
        Me.onepointlink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointlink.Location = New System.Drawing.Point(3, 83)
        Me.onepointlink.Name = "onepointlink"
        Me.onepointlink.Size = New System.Drawing.Size(434, 39)
        Me.onepointlink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.onepointlink.TabIndex = 2
        Me.onepointlink.Text = "Link Initial Stake to Cumulative Total"
        '
        'onepointfixedchecked
        '
        Me.onepointfixedchecked.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.onepointfixedchecked.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointfixedchecked.Location = New System.Drawing.Point(3, 128)
        Me.onepointfixedchecked.Name = "onepointfixedchecked"
        Me.onepointfixedchecked.Size = New System.Drawing.Size(334, 39)
        Me.onepointfixedchecked.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.onepointfixedchecked.TabIndex = 3
        Me.onepointfixedchecked.Text = "Use Fixed Plus 1 Variable (Overrides Percent to Bet and Link to Cumulative Total)"
        '
        'onepointoldchecked
        '
        Me.onepointoldchecked.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel45.SetColumnSpan(Me.onepointoldchecked, 2)
        Me.onepointoldchecked.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onepointoldchecked.Location = New System.Drawing.Point(3, 173)
        Me.onepointoldchecked.Name = "onepointoldchecked"
        Me.onepointoldchecked.Size = New System.Drawing.Size(434, 29)
        Me.onepointoldchecked.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.onepointoldchecked.TabIndex = 5
        Me.onepointoldchecked.Text = "Add 1 to Debit Rather than Percentage To Bet"
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.Location = New System.Drawing.Point(3, 3)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(334, 34)
        Me.LabelX21.TabIndex = 7
        Me.LabelX21.Text = "Start Bank"
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX22.Location = New System.Drawing.Point(3, 43)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(334, 34)
        Me.LabelX22.TabIndex = 8
        Me.LabelX22.Text = "Percent % to Bet"
        '
        'SuperTabItem22
        '
        Me.SuperTabItem22.AttachedControl = Me.SuperTabControlPanel22
        Me.SuperTabItem22.GlobalItem = False
        Me.SuperTabItem22.Name = "SuperTabItem22"
        Me.SuperTabItem22.Text = "1 Point"
        '
        'SuperTabControlPanel34
        '
        Me.SuperTabControlPanel34.Controls.Add(Me.Panel35)
        Me.SuperTabControlPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel34.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel34.Name = "SuperTabControlPanel34"
        Me.SuperTabControlPanel34.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel34.TabIndex = 0
        Me.SuperTabControlPanel34.TabItem = Me.SuperTabItem34
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.Controls.Add(Me.TableLayoutPanel54)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel57)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(722, 321)
        Me.Panel35.TabIndex = 5
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.ColumnCount = 1
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.layrecoverystake, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.layrecoverytreatlossc, 0, 3)
        Me.TableLayoutPanel54.Controls.Add(Me.layrecoverycom, 0, 2)
        Me.TableLayoutPanel54.Controls.Add(Me.layrecoverylink, 0, 1)
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(375, 17)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 4
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(334, 197)
        Me.TableLayoutPanel54.TabIndex = 33
        '
        'layrecoverytreatlossc
        '
        Me.layrecoverytreatlossc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverytreatlossc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverytreatlossc.Location = New System.Drawing.Point(3, 150)
        Me.layrecoverytreatlossc.Name = "layrecoverytreatlossc"
        Me.layrecoverytreatlossc.Size = New System.Drawing.Size(328, 44)
        Me.layrecoverytreatlossc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverytreatlossc.TabIndex = 338
        Me.layrecoverytreatlossc.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchin" & "g)"
        Me.layrecoverytreatlossc.Visible = False
        '
        'layrecoverystake
        '
        Me.layrecoverystake.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverystake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverystake.Location = New System.Drawing.Point(5, 5)
        Me.layrecoverystake.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverystake.Name = "layrecoverystake"
        Me.layrecoverystake.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverystake.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layrecoverystake.TabIndex = 5
        Me.layrecoverystake.Text = "Recover Initial Stake For Every Bet"
        '
        'layrecoverylink
        '
        Me.layrecoverylink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverylink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverylink.Location = New System.Drawing.Point(5, 54)
        Me.layrecoverylink.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverylink.Name = "layrecoverylink"
        Me.layrecoverylink.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverylink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverylink.TabIndex = 6
        Me.layrecoverylink.Text = "Always Link Initial Stake to Cumulative Bank"
        '
        'layrecoverycom
        '
        Me.layrecoverycom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverycom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverycom.Location = New System.Drawing.Point(5, 103)
        Me.layrecoverycom.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverycom.Name = "layrecoverycom"
        Me.layrecoverycom.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverycom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverycom.TabIndex = 7
        Me.layrecoverycom.Text = "Increase Stakes to Recover Commission.  Commission must be turned on to see effec" & "t !"
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.ColumnCount = 2
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel57.Controls.Add(Me.layrecoverystart, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.layrecoveryper, 1, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.layrecoverybets, 1, 4)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX117, 0, 4)
        Me.TableLayoutPanel57.Controls.Add(Me.layrecoverycycles, 1, 3)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX118, 0, 3)
        Me.TableLayoutPanel57.Controls.Add(Me.layrecoveryrecper, 1, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX128, 0, 2)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX129, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LabelX130, 0, 1)
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(14, 17)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 5
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(344, 197)
        Me.TableLayoutPanel57.TabIndex = 32
        '
        'layrecoverystart
        '
        Me.layrecoverystart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverystart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverystart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverystart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layrecoverystart.Increment = 0.01R
        Me.layrecoverystart.Location = New System.Drawing.Point(252, 8)
        Me.layrecoverystart.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverystart.MaxValue = 100000000R
        Me.layrecoverystart.MinValue = 10R
        Me.layrecoverystart.Name = "layrecoverystart"
        Me.layrecoverystart.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverystart.TabIndex = 0
        Me.layrecoverystart.Value = 100.0R
        '
        'layrecoveryper
        '
        Me.layrecoveryper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoveryper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoveryper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoveryper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoveryper.Increment = 0.1R
        Me.layrecoveryper.Location = New System.Drawing.Point(252, 47)
        Me.layrecoveryper.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoveryper.MaxValue = 100.0R
        Me.layrecoveryper.MinValue = 0.1R
        Me.layrecoveryper.Name = "layrecoveryper"
        Me.layrecoveryper.ShowUpDown = True
        Me.layrecoveryper.Size = New System.Drawing.Size(84, 25)
        Me.layrecoveryper.TabIndex = 1
        Me.layrecoveryper.Value = 1.0R
        '
        'layrecoverybets
        '
        Me.layrecoverybets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverybets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverybets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverybets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverybets.Location = New System.Drawing.Point(252, 164)
        Me.layrecoverybets.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverybets.MaxValue = 200
        Me.layrecoverybets.MinValue = 1
        Me.layrecoverybets.Name = "layrecoverybets"
        Me.layrecoverybets.ShowUpDown = True
        Me.layrecoverybets.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverybets.TabIndex = 4
        Me.layrecoverybets.Value = 4
        '
        'LabelX117
        '
        Me.LabelX117.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX117.Location = New System.Drawing.Point(3, 159)
        Me.LabelX117.Name = "LabelX117"
        Me.LabelX117.Size = New System.Drawing.Size(238, 35)
        Me.LabelX117.TabIndex = 24
        Me.LabelX117.Text = "Over No. Of Bets"
        '
        'layrecoverycycles
        '
        Me.layrecoverycycles.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverycycles.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverycycles.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverycycles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverycycles.Location = New System.Drawing.Point(252, 125)
        Me.layrecoverycycles.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverycycles.MaxValue = 200
        Me.layrecoverycycles.MinValue = 1
        Me.layrecoverycycles.Name = "layrecoverycycles"
        Me.layrecoverycycles.ShowUpDown = True
        Me.layrecoverycycles.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverycycles.TabIndex = 3
        Me.layrecoverycycles.Value = 2
        '
        'LabelX118
        '
        Me.LabelX118.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX118.Location = New System.Drawing.Point(3, 120)
        Me.LabelX118.Name = "LabelX118"
        Me.LabelX118.Size = New System.Drawing.Size(238, 33)
        Me.LabelX118.TabIndex = 23
        Me.LabelX118.Text = "Cycle Reset"
        '
        'layrecoveryrecper
        '
        Me.layrecoveryrecper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoveryrecper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoveryrecper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoveryrecper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoveryrecper.Location = New System.Drawing.Point(252, 86)
        Me.layrecoveryrecper.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoveryrecper.MaxValue = 10000
        Me.layrecoveryrecper.MinValue = 0
        Me.layrecoveryrecper.Name = "layrecoveryrecper"
        Me.layrecoveryrecper.ShowUpDown = True
        Me.layrecoveryrecper.Size = New System.Drawing.Size(84, 25)
        Me.layrecoveryrecper.TabIndex = 2
        Me.layrecoveryrecper.Value = 100
        '
        'LabelX128
        '
        Me.LabelX128.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX128.Location = New System.Drawing.Point(3, 81)
        Me.LabelX128.Name = "LabelX128"
        Me.LabelX128.Size = New System.Drawing.Size(238, 33)
        Me.LabelX128.TabIndex = 22
        Me.LabelX128.Text = "Recovery Percentage"
        '
        'LabelX129
        '
        Me.LabelX129.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX129.Location = New System.Drawing.Point(3, 3)
        Me.LabelX129.Name = "LabelX129"
        Me.LabelX129.Size = New System.Drawing.Size(238, 33)
        Me.LabelX129.TabIndex = 17
        Me.LabelX129.Text = "Start Bank"
        '
        'LabelX130
        '
        Me.LabelX130.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX130.Location = New System.Drawing.Point(3, 42)
        Me.LabelX130.Name = "LabelX130"
        Me.LabelX130.Size = New System.Drawing.Size(238, 33)
        Me.LabelX130.TabIndex = 18
        Me.LabelX130.Text = "Percent % Liability"
        '
        'SuperTabItem34
        '
        Me.SuperTabItem34.AttachedControl = Me.SuperTabControlPanel34
        Me.SuperTabItem34.GlobalItem = False
        Me.SuperTabItem34.Name = "SuperTabItem34"
        Me.SuperTabItem34.Text = "Lay % Recovery"
        '
        'SuperTabControlPanel37
        '
        Me.SuperTabControlPanel37.Controls.Add(Me.Panel38)
        Me.SuperTabControlPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel37.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel37.Name = "SuperTabControlPanel37"
        Me.SuperTabControlPanel37.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel37.TabIndex = 0
        Me.SuperTabControlPanel37.TabItem = Me.SuperTabItem37
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.Controls.Add(Me.TableLayoutPanel68)
        Me.Panel38.Controls.Add(Me.TableLayoutPanel60)
        Me.Panel38.Controls.Add(Me.goffcom)
        Me.Panel38.Controls.Add(Me.goffswitch)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(722, 321)
        Me.Panel38.TabIndex = 2
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.ColumnCount = 2
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.LabelX137, 0, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.goffrecover, 1, 1)
        Me.TableLayoutPanel68.Controls.Add(Me.LabelX138, 0, 1)
        Me.TableLayoutPanel68.Controls.Add(Me.gofflarge, 1, 0)
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(185, 172)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 2
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(376, 90)
        Me.TableLayoutPanel68.TabIndex = 3
        '
        'LabelX137
        '
        Me.LabelX137.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX137.Location = New System.Drawing.Point(3, 3)
        Me.LabelX137.Name = "LabelX137"
        Me.LabelX137.Size = New System.Drawing.Size(270, 36)
        Me.LabelX137.TabIndex = 341
        Me.LabelX137.Text = "Loss Limit (Split the Loss when Reached)"
        '
        'goffrecover
        '
        Me.goffrecover.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.goffrecover.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.goffrecover.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    End Sub

End Class
