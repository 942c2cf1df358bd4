Partial Class editstaking
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(editstaking))
        '
        'LabelX67
        '
        LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX67.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX67.Location = New System.Drawing.Point(3, 3)
        LabelX67.Name = "LabelX67"
        LabelX67.Size = New System.Drawing.Size(176, 40)
        LabelX67.TabIndex = 352
        LabelX67.Text = "Start Bank"
        '
        'LabelX64
        '
        LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX64.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX64.Location = New System.Drawing.Point(3, 49)
        LabelX64.Name = "LabelX64"
        LabelX64.Size = New System.Drawing.Size(176, 40)
        LabelX64.TabIndex = 353
        LabelX64.Text = "Initial Percent % to Bet"
        '
        'LabelX68
        '
        LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX68.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX68.Location = New System.Drawing.Point(3, 95)
        LabelX68.Name = "LabelX68"
        LabelX68.Size = New System.Drawing.Size(176, 42)
        LabelX68.TabIndex = 356
        LabelX68.Text = "Losing Run Reset"
        '
        'ht4l
        '
        ht4l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ht4l.Location = New System.Drawing.Point(247, 176)
        ht4l.Name = "ht4l"
        ht4l.Size = New System.Drawing.Size(282, 34)
        ht4l.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        ht4l.TabIndex = 3
        ht4l.Text = "Link Initial stake to Cumulative Total"
        '
        'SuperTabItem12
        '
        Me.SuperTabItem12.AttachedControl = Me.SuperTabControlPanel12
        Me.SuperTabItem12.GlobalItem = False
        Me.SuperTabItem12.Name = "SuperTabItem12"
        Me.SuperTabItem12.Text = "Bookies Bank V2"
        '
        'SuperTabControlPanel11
        '
        Me.SuperTabControlPanel11.Controls.Add(Me.Panel19)
        Me.SuperTabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel11.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel11.Name = "SuperTabControlPanel11"
        Me.SuperTabControlPanel11.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel11.TabIndex = 0
        Me.SuperTabControlPanel11.TabItem = Me.SuperTabItem11
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Controls.Add(Me.TableLayoutPanel20)
        Me.Panel19.Controls.Add(Me.booklink)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(722, 321)
        Me.Panel19.TabIndex = 2
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.book1, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.book2, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX65, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX66, 0, 0)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(199, 105)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(245, 94)
        Me.TableLayoutPanel20.TabIndex = 351
        '
        'book1
        '
        '
        '
        '
        Me.book1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.book1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.book1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.book1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.book1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.book1.Increment = 0.01R
        Me.book1.Location = New System.Drawing.Point(155, 10)
        Me.book1.Margin = New System.Windows.Forms.Padding(10)
        Me.book1.MaxValue = 100000000.0R
        Me.book1.MinValue = 10.0R
        Me.book1.Name = "book1"
        Me.book1.Size = New System.Drawing.Size(80, 25)
        Me.book1.TabIndex = 0
        Me.book1.Value = 100.0R
        '
        'book2
        '
        '
        '
        '
        Me.book2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.book2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.book2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.book2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.book2.Increment = 0.1R
        Me.book2.Location = New System.Drawing.Point(155, 57)
        Me.book2.Margin = New System.Windows.Forms.Padding(10)
        Me.book2.MaxValue = 100.0R
        Me.book2.MinValue = 0.1R
        Me.book2.Name = "book2"
        Me.book2.ShowUpDown = True
        Me.book2.Size = New System.Drawing.Size(80, 25)
        Me.book2.TabIndex = 1
        Me.book2.Value = 0.1R
        '
        'LabelX65
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX65.Location = New System.Drawing.Point(3, 50)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(139, 41)
        Me.LabelX65.TabIndex = 347
        Me.LabelX65.Text = "Percent % to Bet"
        '
        'LabelX66
        '
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX66.Location = New System.Drawing.Point(3, 3)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(139, 41)
        Me.LabelX66.TabIndex = 346
        Me.LabelX66.Text = "Start Bank"
        '
        'booklink
        '
        Me.booklink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.booklink.Location = New System.Drawing.Point(201, 214)
        Me.booklink.Name = "booklink"
        Me.booklink.Size = New System.Drawing.Size(259, 23)
        Me.booklink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.booklink.TabIndex = 2
        Me.booklink.Text = "Link Initial stake to Cumulative Total"
        '
        'SuperTabItem11
        '
        Me.SuperTabItem11.AttachedControl = Me.SuperTabControlPanel11
        Me.SuperTabItem11.GlobalItem = False
        Me.SuperTabItem11.Name = "SuperTabItem11"
        Me.SuperTabItem11.Text = "Bookies Bank"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.Panel18)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem10
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.TableLayoutPanel19)
        Me.Panel18.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(722, 321)
        Me.Panel18.TabIndex = 2
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.retirenormal, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.retireodds, 0, 1)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(53, 150)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(602, 113)
        Me.TableLayoutPanel19.TabIndex = 376
        '
        'retirenormal
        '
        Me.retirenormal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.retirenormal.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.retirenormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.retirenormal.Location = New System.Drawing.Point(8, 8)
        Me.retirenormal.Margin = New System.Windows.Forms.Padding(8)
        Me.retirenormal.Name = "retirenormal"
        Me.retirenormal.Size = New System.Drawing.Size(586, 40)
        Me.retirenormal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.retirenormal.TabIndex = 4
        Me.retirenormal.Text = "After a winning bet which has not hit target the divisor used is the same as when" &
    " at the same target previously. "
        '
        'retireodds
        '
        Me.retireodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.retireodds.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.retireodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.retireodds.Location = New System.Drawing.Point(8, 64)
        Me.retireodds.Margin = New System.Windows.Forms.Padding(8)
        Me.retireodds.Name = "retireodds"
        Me.retireodds.Size = New System.Drawing.Size(586, 41)
        Me.retireodds.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.retireodds.TabIndex = 5
        Me.retireodds.Text = "After a winning bet which has not hit target the integer part of the bet odds are" &
    " subtracted from the divisor. "
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 5
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.lretire2, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX9, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.lretire1, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.retiremin, 4, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX63, 3, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX10, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.lretire3, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX60, 0, 1)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(53, 59)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(602, 85)
        Me.TableLayoutPanel17.TabIndex = 375
        '
        'lretire2
        '
        '
        '
        '
        Me.lretire2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lretire2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lretire2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lretire2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lretire2.Increment = 0.01R
        Me.lretire2.Location = New System.Drawing.Point(171, 10)
        Me.lretire2.Margin = New System.Windows.Forms.Padding(10)
        Me.lretire2.MaxValue = 100000000.0R
        Me.lretire2.MinValue = 10.0R
        Me.lretire2.Name = "lretire2"
        Me.lretire2.Size = New System.Drawing.Size(80, 25)
        Me.lretire2.TabIndex = 0
        Me.lretire2.Value = 100.0R
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Location = New System.Drawing.Point(3, 3)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(155, 36)
        Me.LabelX9.TabIndex = 353
        Me.LabelX9.Text = "Start Bank"
        '
        'lretire1
        '
        '
        '
        '
        Me.lretire1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lretire1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lretire1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lretire1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire1.Increment = 0.1R
        Me.lretire1.Location = New System.Drawing.Point(171, 52)
        Me.lretire1.Margin = New System.Windows.Forms.Padding(10)
        Me.lretire1.MaxValue = 100.0R
        Me.lretire1.MinValue = 0.1R
        Me.lretire1.Name = "lretire1"
        Me.lretire1.ShowUpDown = True
        Me.lretire1.Size = New System.Drawing.Size(80, 25)
        Me.lretire1.TabIndex = 2
        Me.lretire1.Value = 3.0R
        '
        'retiremin
        '
        '
        '
        '
        Me.retiremin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.retiremin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.retiremin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.retiremin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.retiremin.Location = New System.Drawing.Point(512, 52)
        Me.retiremin.Margin = New System.Windows.Forms.Padding(10)
        Me.retiremin.MaxValue = 50
        Me.retiremin.MinValue = 2
        Me.retiremin.Name = "retiremin"
        Me.retiremin.ShowUpDown = True
        Me.retiremin.Size = New System.Drawing.Size(80, 25)
        Me.retiremin.TabIndex = 3
        Me.retiremin.Value = 2
        '
        'LabelX63
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX63.Location = New System.Drawing.Point(344, 45)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(155, 37)
        Me.LabelX63.TabIndex = 372
        Me.LabelX63.Text = "Minimum Divisor"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX10.Location = New System.Drawing.Point(344, 3)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(155, 36)
        Me.LabelX10.TabIndex = 354
        Me.LabelX10.Text = "Percent % to Bet"
        '
        'lretire3
        '
        '
        '
        '
        Me.lretire3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lretire3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lretire3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lretire3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire3.Increment = 0.1R
        Me.lretire3.Location = New System.Drawing.Point(512, 10)
        Me.lretire3.Margin = New System.Windows.Forms.Padding(10)
        Me.lretire3.MaxValue = 100.0R
        Me.lretire3.MinValue = 0.1R
        Me.lretire3.Name = "lretire3"
        Me.lretire3.ShowUpDown = True
        Me.lretire3.Size = New System.Drawing.Size(80, 25)
        Me.lretire3.TabIndex = 1
        Me.lretire3.Value = 1.0R
        '
        'LabelX60
        '
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX60.Location = New System.Drawing.Point(3, 45)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(155, 37)
        Me.LabelX60.TabIndex = 368
        Me.LabelX60.Text = "Average Winning Odds "
        '
        'SuperTabItem10
        '
        Me.SuperTabItem10.AttachedControl = Me.SuperTabControlPanel10
        Me.SuperTabItem10.GlobalItem = False
        Me.SuperTabItem10.Name = "SuperTabItem10"
        Me.SuperTabItem10.Text = "Retirement"
        '
        'SuperTabControlPanel8
        '
        Me.SuperTabControlPanel8.Controls.Add(Me.Panel16)
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel8.TabIndex = 0
        Me.SuperTabControlPanel8.TabItem = Me.SuperTabItem8
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.TableLayoutPanel14)
        Me.Panel16.Controls.Add(Me.square2)
        Me.Panel16.Controls.Add(Me.square1)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(722, 321)
        Me.Panel16.TabIndex = 2
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.rootstartl, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.LabelX55, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.rootperl, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.LabelX54, 0, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(161, 88)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(257, 84)
        Me.TableLayoutPanel14.TabIndex = 364
        '
        'rootstartl
        '
        '
        '
        '
        Me.rootstartl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rootstartl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rootstartl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rootstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rootstartl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rootstartl.Increment = 0.01R
        Me.rootstartl.Location = New System.Drawing.Point(167, 10)
        Me.rootstartl.Margin = New System.Windows.Forms.Padding(10)
        Me.rootstartl.MaxValue = 100000000.0R
        Me.rootstartl.MinValue = 10.0R
        Me.rootstartl.Name = "rootstartl"
        Me.rootstartl.Size = New System.Drawing.Size(80, 25)
        Me.rootstartl.TabIndex = 0
        Me.rootstartl.Value = 100.0R
        '
        'LabelX55
        '
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX55.Location = New System.Drawing.Point(3, 45)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(151, 36)
        Me.LabelX55.TabIndex = 350
        Me.LabelX55.Text = "Percent % to Bet"
        '
        'rootperl
        '
        '
        '
        '
        Me.rootperl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rootperl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rootperl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rootperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rootperl.Increment = 0.1R
        Me.rootperl.Location = New System.Drawing.Point(167, 52)
        Me.rootperl.Margin = New System.Windows.Forms.Padding(10)
        Me.rootperl.MaxValue = 100.0R
        Me.rootperl.MinValue = 0.1R
        Me.rootperl.Name = "rootperl"
        Me.rootperl.ShowUpDown = True
        Me.rootperl.Size = New System.Drawing.Size(80, 25)
        Me.rootperl.TabIndex = 1
        Me.rootperl.Value = 0.1R
        '
        'LabelX54
        '
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX54.Location = New System.Drawing.Point(3, 3)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(151, 36)
        Me.LabelX54.TabIndex = 349
        Me.LabelX54.Text = "Start Bank"
        '
        'square2
        '
        Me.square2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.square2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.square2.Location = New System.Drawing.Point(161, 231)
        Me.square2.Name = "square2"
        Me.square2.Size = New System.Drawing.Size(304, 23)
        Me.square2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.square2.TabIndex = 3
        Me.square2.Text = "Do Include Start Bank in Calculations"
        '
        'square1
        '
        Me.square1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.square1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.square1.Location = New System.Drawing.Point(161, 190)
        Me.square1.Name = "square1"
        Me.square1.Size = New System.Drawing.Size(340, 23)
        Me.square1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.square1.TabIndex = 2
        Me.square1.Text = "Do NOT include Start Bank in Calculations"
        '
        'SuperTabItem8
        '
        Me.SuperTabItem8.AttachedControl = Me.SuperTabControlPanel8
        Me.SuperTabItem8.GlobalItem = False
        Me.SuperTabItem8.Name = "SuperTabItem8"
        Me.SuperTabItem8.Text = "Square Root"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.Panel15)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel7.TabIndex = 0
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.TableLayoutPanel13)
        Me.Panel15.Controls.Add(Me.tkellylink)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(722, 321)
        Me.Panel15.TabIndex = 2
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.tkellystart, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.tkellydivisor, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX52, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX51, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.tkellypercent, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX53, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(178, 84)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(269, 132)
        Me.TableLayoutPanel13.TabIndex = 364
        '
        'tkellystart
        '
        '
        '
        '
        Me.tkellystart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkellystart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkellystart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tkellystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellystart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkellystart.Increment = 0.01R
        Me.tkellystart.Location = New System.Drawing.Point(179, 10)
        Me.tkellystart.Margin = New System.Windows.Forms.Padding(10)
        Me.tkellystart.MaxValue = 100000000.0R
        Me.tkellystart.MinValue = 10.0R
        Me.tkellystart.Name = "tkellystart"
        Me.tkellystart.Size = New System.Drawing.Size(80, 25)
        Me.tkellystart.TabIndex = 0
        Me.tkellystart.Value = 100.0R
        '
        'tkellydivisor
        '
        '
        '
        '
        Me.tkellydivisor.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkellydivisor.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkellydivisor.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tkellydivisor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellydivisor.Location = New System.Drawing.Point(179, 54)
        Me.tkellydivisor.Margin = New System.Windows.Forms.Padding(10)
        Me.tkellydivisor.MaxValue = 50
        Me.tkellydivisor.MinValue = 2
        Me.tkellydivisor.Name = "tkellydivisor"
        Me.tkellydivisor.ShowUpDown = True
        Me.tkellydivisor.Size = New System.Drawing.Size(80, 25)
        Me.tkellydivisor.TabIndex = 1
        Me.tkellydivisor.Value = 2
        '
        'LabelX52
        '
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX52.Location = New System.Drawing.Point(3, 91)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(163, 38)
        Me.LabelX52.TabIndex = 360
        Me.LabelX52.Text = "% of Exp. Winners"
        '
        'LabelX51
        '
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX51.Location = New System.Drawing.Point(3, 47)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(163, 38)
        Me.LabelX51.TabIndex = 361
        Me.LabelX51.Text = "Divisor"
        '
        'tkellypercent
        '
        '
        '
        '
        Me.tkellypercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkellypercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkellypercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tkellypercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellypercent.Increment = 0.1R
        Me.tkellypercent.Location = New System.Drawing.Point(179, 98)
        Me.tkellypercent.Margin = New System.Windows.Forms.Padding(10)
        Me.tkellypercent.MaxValue = 100.0R
        Me.tkellypercent.MinValue = 0.1R
        Me.tkellypercent.Name = "tkellypercent"
        Me.tkellypercent.ShowUpDown = True
        Me.tkellypercent.Size = New System.Drawing.Size(80, 25)
        Me.tkellypercent.TabIndex = 2
        Me.tkellypercent.Value = 0.1R
        '
        'LabelX53
        '
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX53.Location = New System.Drawing.Point(3, 3)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(163, 38)
        Me.LabelX53.TabIndex = 359
        Me.LabelX53.Text = "Start Bank"
        '
        'tkellylink
        '
        Me.tkellylink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkellylink.Location = New System.Drawing.Point(181, 231)
        Me.tkellylink.Name = "tkellylink"
        Me.tkellylink.Size = New System.Drawing.Size(284, 23)
        Me.tkellylink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.tkellylink.TabIndex = 3
        Me.tkellylink.Text = "Link Initial Stake to Cumulative Total"
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Text = "Kelly"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.Panel9)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel9.Controls.Add(Me.dalembertlink)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(722, 321)
        Me.Panel9.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.dalembertstart, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.dalembertpercent, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX42, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.dalembertreset, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX41, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX28, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(200, 76)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(259, 123)
        Me.TableLayoutPanel5.TabIndex = 344
        '
        'dalembertstart
        '
        '
        '
        '
        Me.dalembertstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dalembertstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dalembertstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.dalembertstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalembertstart.Increment = 0.01R
        Me.dalembertstart.Location = New System.Drawing.Point(169, 10)
        Me.dalembertstart.Margin = New System.Windows.Forms.Padding(10)
        Me.dalembertstart.MaxValue = 100000000.0R
        Me.dalembertstart.MinValue = 10.0R
        Me.dalembertstart.Name = "dalembertstart"
        Me.dalembertstart.Size = New System.Drawing.Size(80, 25)
        Me.dalembertstart.TabIndex = 0
        Me.dalembertstart.Value = 100.0R
        '
        'dalembertpercent
        '
        '
        '
        '
        Me.dalembertpercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dalembertpercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dalembertpercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.dalembertpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertpercent.Increment = 0.1R
        Me.dalembertpercent.Location = New System.Drawing.Point(169, 51)
        Me.dalembertpercent.Margin = New System.Windows.Forms.Padding(10)
        Me.dalembertpercent.MaxValue = 100.0R
        Me.dalembertpercent.MinValue = 0.1R
        Me.dalembertpercent.Name = "dalembertpercent"
        Me.dalembertpercent.ShowUpDown = True
        Me.dalembertpercent.Size = New System.Drawing.Size(80, 25)
        Me.dalembertpercent.TabIndex = 1
        Me.dalembertpercent.Value = 0.1R
        '
        'LabelX42
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX42.Location = New System.Drawing.Point(3, 85)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(153, 35)
        Me.LabelX42.TabIndex = 45
        Me.LabelX42.Text = "Reset Limit"
        '
        'dalembertreset
        '
        '
        '
        '
        Me.dalembertreset.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dalembertreset.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dalembertreset.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.dalembertreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertreset.Location = New System.Drawing.Point(169, 92)
        Me.dalembertreset.Margin = New System.Windows.Forms.Padding(10)
        Me.dalembertreset.MaxValue = 50
        Me.dalembertreset.MinValue = 2
        Me.dalembertreset.Name = "dalembertreset"
        Me.dalembertreset.ShowUpDown = True
        Me.dalembertreset.Size = New System.Drawing.Size(80, 25)
        Me.dalembertreset.TabIndex = 2
        Me.dalembertreset.Value = 2
        '
        'LabelX41
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX41.Location = New System.Drawing.Point(3, 44)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(153, 35)
        Me.LabelX41.TabIndex = 44
        Me.LabelX41.Text = "Percent % to Bet"
        '
        'LabelX28
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX28.Location = New System.Drawing.Point(3, 3)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(153, 35)
        Me.LabelX28.TabIndex = 43
        Me.LabelX28.Text = "Start Bank"
        '
        'dalembertlink
        '
        Me.dalembertlink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dalembertlink.Location = New System.Drawing.Point(200, 217)
        Me.dalembertlink.Name = "dalembertlink"
        Me.dalembertlink.Size = New System.Drawing.Size(259, 23)
        Me.dalembertlink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.dalembertlink.TabIndex = 3
        Me.dalembertlink.Text = "Link Initial stake to Cumulative Total"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "D'alembert"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.PanelEx1)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 401)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(724, 50)
        Me.Panel13.TabIndex = 400
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx1.Controls.Add(Me.ButtonX4)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(183, 8)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx1.Size = New System.Drawing.Size(331, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 363
        Me.PanelEx1.Text = "PanelEx1"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.BackColor = System.Drawing.Color.White
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(329, 33)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX4.Symbol = ChrW(&HF0C7)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 16.0!
        Me.ButtonX4.TabIndex = 500
        Me.ButtonX4.TabStop = False
        Me.ButtonX4.Text = "Save Changes and Update Current Series"
        Me.ButtonX4.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'title
        '
        Me.title.CanvasColor = System.Drawing.SystemColors.Control
        Me.title.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.title.DisabledBackColor = System.Drawing.Color.Empty
        Me.title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.title.Location = New System.Drawing.Point(0, 0)
        Me.title.Margin = New System.Windows.Forms.Padding(0)
        Me.title.Name = "title"
        Me.title.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.title.Size = New System.Drawing.Size(724, 28)
        Me.title.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.title.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.title.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.title.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.title.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.title.Style.GradientAngle = 90
        Me.title.TabIndex = 1
        Me.title.Text = "Staking Plans"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx2.Controls.Add(Me.listplans)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(5, 5)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx2.Size = New System.Drawing.Size(144, 451)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 1
        '
        'listplans
        '
        Me.listplans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listplans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listplans.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listplans.FormattingEnabled = True
        Me.listplans.ItemHeight = 17
        Me.listplans.Items.AddRange(New Object() {"Level/Perc.", "D alembert", "Parlay", "Pro", "Secure", "Fixed", "Kelly", "Square Root", "Labouchere", "Retirement", "Bookies Bank", "Bookies Bank V2", "XYZ", "Up X Down Y", "LP 28", "Recovery", "Recovery Type 2", "Recovery Type 3", "SAW", "Rolling Doubles", "Coup Master", "1 Point", "i-TSM Plan", "Lay Level/Perc.", "Lay Liability", "Lay Mixed", "Lay Maria", "Lay Ladder", "Lay Kelly", "Lay 1-4", "Lay HiPro86 SP4", "Lay % Recovery", "Lay % Rec Liab", "Lay XYZ", "Lay % Up Down", "Lay Goff", "Lay 1 Point"})
        Me.listplans.Location = New System.Drawing.Point(1, 1)
        Me.listplans.Name = "listplans"
        Me.listplans.Size = New System.Drawing.Size(142, 449)
        Me.listplans.TabIndex = 385
        Me.listplans.TabStop = False
        '
        'editstaking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 500)
        Me.Name = "editstaking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Staking Plan Settings"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        CType(Me.perprofitv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percentnobets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.lpercentagestart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percentagetobet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.secrecalcvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        CType(Me.secbank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secpervalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel28.ResumeLayout(False)
        CType(Me.lthirteen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltwelve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leleven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel27.ResumeLayout(False)
        CType(Me.lseven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lsix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lfive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lfour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lthree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s3, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
