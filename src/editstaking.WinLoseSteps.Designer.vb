Partial Class editstaking
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.x20.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x20.Increment = 0.01R
        Me.x20.Location = New System.Drawing.Point(291, 76)
        Me.x20.Margin = New System.Windows.Forms.Padding(5)
        Me.x20.MaxValue = 1000000.0R
        Me.x20.MinValue = 0.01R
        Me.x20.Name = "x20"
        Me.x20.Size = New System.Drawing.Size(46, 22)
        Me.x20.TabIndex = 27
        Me.x20.Value = 1.0R
        '
        'x19
        '
        Me.x19.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x19.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x19.Increment = 0.01R
        Me.x19.Location = New System.Drawing.Point(234, 76)
        Me.x19.Margin = New System.Windows.Forms.Padding(5)
        Me.x19.MaxValue = 1000000.0R
        Me.x19.MinValue = 0.01R
        Me.x19.Name = "x19"
        Me.x19.Size = New System.Drawing.Size(46, 22)
        Me.x19.TabIndex = 26
        Me.x19.Value = 1.0R
        '
        'x18
        '
        Me.x18.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x18.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x18.Increment = 0.01R
        Me.x18.Location = New System.Drawing.Point(177, 76)
        Me.x18.Margin = New System.Windows.Forms.Padding(5)
        Me.x18.MaxValue = 1000000.0R
        Me.x18.MinValue = 0.01R
        Me.x18.Name = "x18"
        Me.x18.Size = New System.Drawing.Size(46, 22)
        Me.x18.TabIndex = 25
        Me.x18.Value = 1.0R
        '
        'x17
        '
        Me.x17.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x17.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x17.Increment = 0.01R
        Me.x17.Location = New System.Drawing.Point(120, 76)
        Me.x17.Margin = New System.Windows.Forms.Padding(5)
        Me.x17.MaxValue = 1000000.0R
        Me.x17.MinValue = 0.01R
        Me.x17.Name = "x17"
        Me.x17.Size = New System.Drawing.Size(46, 22)
        Me.x17.TabIndex = 24
        Me.x17.Value = 1.0R
        '
        'x16
        '
        Me.x16.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x16.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x16.Increment = 0.01R
        Me.x16.Location = New System.Drawing.Point(63, 76)
        Me.x16.Margin = New System.Windows.Forms.Padding(5)
        Me.x16.MaxValue = 1000000.0R
        Me.x16.MinValue = 0.01R
        Me.x16.Name = "x16"
        Me.x16.Size = New System.Drawing.Size(46, 22)
        Me.x16.TabIndex = 23
        Me.x16.Value = 1.0R
        '
        'x15
        '
        Me.x15.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x15.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x15.Increment = 0.01R
        Me.x15.Location = New System.Drawing.Point(6, 76)
        Me.x15.Margin = New System.Windows.Forms.Padding(5)
        Me.x15.MaxValue = 1000000.0R
        Me.x15.MinValue = 0.01R
        Me.x15.Name = "x15"
        Me.x15.Size = New System.Drawing.Size(46, 22)
        Me.x15.TabIndex = 22
        Me.x15.Value = 1.0R
        '
        'x14
        '
        Me.x14.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x14.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x14.Increment = 0.01R
        Me.x14.Location = New System.Drawing.Point(348, 41)
        Me.x14.Margin = New System.Windows.Forms.Padding(5)
        Me.x14.MaxValue = 1000000.0R
        Me.x14.MinValue = 0.01R
        Me.x14.Name = "x14"
        Me.x14.Size = New System.Drawing.Size(47, 22)
        Me.x14.TabIndex = 21
        Me.x14.Value = 1.0R
        '
        'x13
        '
        Me.x13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x13.Increment = 0.01R
        Me.x13.Location = New System.Drawing.Point(291, 41)
        Me.x13.Margin = New System.Windows.Forms.Padding(5)
        Me.x13.MaxValue = 1000000R
        Me.x13.MinValue = 0.01R
        Me.x13.Name = "x13"
        Me.x13.Size = New System.Drawing.Size(46, 22)
        Me.x13.TabIndex = 20
        Me.x13.Value = 1R
        Me.x13.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x13.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x13.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'x12
        '
        Me.x12.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x12.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x12.Increment = 0.01R
        Me.x12.Location = New System.Drawing.Point(234, 41)
        Me.x12.Margin = New System.Windows.Forms.Padding(5)
        Me.x12.MaxValue = 1000000R
        Me.x12.MinValue = 0.01R
        Me.x12.Name = "x12"
        Me.x12.Size = New System.Drawing.Size(46, 22)
        Me.x12.TabIndex = 19
        Me.x12.Value = 1R
        '
        'x11
        '
        Me.x11.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x11.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x11.Increment = 0.01R
        Me.x11.Location = New System.Drawing.Point(177, 41)
        Me.x11.Margin = New System.Windows.Forms.Padding(5)
        Me.x11.MaxValue = 1000000R
        Me.x11.MinValue = 0.01R
        Me.x11.Name = "x11"
        Me.x11.Size = New System.Drawing.Size(46, 22)
        Me.x11.TabIndex = 18
        Me.x11.Value = 1R
        '
        'x10
        '
        Me.x10.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x10.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x10.Increment = 0.01R
        Me.x10.Location = New System.Drawing.Point(120, 41)
        Me.x10.Margin = New System.Windows.Forms.Padding(5)
        Me.x10.MaxValue = 1000000R
        Me.x10.MinValue = 0.01R
        Me.x10.Name = "x10"
        Me.x10.Size = New System.Drawing.Size(46, 22)
        Me.x10.TabIndex = 17
        Me.x10.Value = 1R
        '
        'x9
        '
        Me.x9.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x9.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9.Increment = 0.01R
        Me.x9.Location = New System.Drawing.Point(63, 41)
        Me.x9.Margin = New System.Windows.Forms.Padding(5)
        Me.x9.MaxValue = 1000000R
        Me.x9.MinValue = 0.01R
        Me.x9.Name = "x9"
        Me.x9.Size = New System.Drawing.Size(46, 22)
        Me.x9.TabIndex = 16
        Me.x9.Value = 1R
        '
        'x8
        '
        Me.x8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8.Increment = 0.01R
        Me.x8.Location = New System.Drawing.Point(6, 41)
        Me.x8.Margin = New System.Windows.Forms.Padding(5)
        Me.x8.MaxValue = 1000000R
        Me.x8.MinValue = 0.01R
        Me.x8.Name = "x8"
        Me.x8.Size = New System.Drawing.Size(46, 22)
        Me.x8.TabIndex = 15
        Me.x8.Value = 1R
        '
        'x7
        '
        Me.x7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7.Increment = 0.01R
        Me.x7.Location = New System.Drawing.Point(348, 6)
        Me.x7.Margin = New System.Windows.Forms.Padding(5)
        Me.x7.MaxValue = 1000000R
        Me.x7.MinValue = 0.01R
        Me.x7.Name = "x7"
        Me.x7.Size = New System.Drawing.Size(47, 22)
        Me.x7.TabIndex = 14
        Me.x7.Value = 1R
        '
        'x6
        '
        Me.x6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6.Increment = 0.01R
        Me.x6.Location = New System.Drawing.Point(291, 6)
        Me.x6.Margin = New System.Windows.Forms.Padding(5)
        Me.x6.MaxValue = 1000000R
        Me.x6.MinValue = 0.01R
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(46, 22)
        Me.x6.TabIndex = 13
        Me.x6.Value = 1R
        '
        'x5
        '
        Me.x5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5.Increment = 0.01R
        Me.x5.Location = New System.Drawing.Point(234, 6)
        Me.x5.Margin = New System.Windows.Forms.Padding(5)
        Me.x5.MaxValue = 1000000R
        Me.x5.MinValue = 0.01R
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(46, 22)
        Me.x5.TabIndex = 12
        Me.x5.Value = 1R
        '
        'x4
        '
        Me.x4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4.Increment = 0.01R
        Me.x4.Location = New System.Drawing.Point(177, 6)
        Me.x4.Margin = New System.Windows.Forms.Padding(5)
        Me.x4.MaxValue = 1000000R
        Me.x4.MinValue = 0.01R
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(46, 22)
        Me.x4.TabIndex = 11
        Me.x4.Value = 1R
        '
        'x3
        '
        Me.x3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3.Increment = 0.01R
        Me.x3.Location = New System.Drawing.Point(120, 6)
        Me.x3.Margin = New System.Windows.Forms.Padding(5)
        Me.x3.MaxValue = 1000000R
        Me.x3.MinValue = 0.01R
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(46, 22)
        Me.x3.TabIndex = 10
        Me.x3.Value = 1R
        '
        'x2
        '
        Me.x2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2.Increment = 0.01R
        Me.x2.Location = New System.Drawing.Point(63, 6)
        Me.x2.Margin = New System.Windows.Forms.Padding(5)
        Me.x2.MaxValue = 1000000R
        Me.x2.MinValue = 0.01R
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(46, 22)
        Me.x2.TabIndex = 9
        Me.x2.Value = 1R
        '
        'x1
        '
        Me.x1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.x1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.x1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.x1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1.Increment = 0.01R
        Me.x1.Location = New System.Drawing.Point(6, 6)
        Me.x1.Margin = New System.Windows.Forms.Padding(5)
        Me.x1.MaxValue = 1000000R
        Me.x1.MinValue = 0.01R
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(46, 22)
        Me.x1.TabIndex = 8
        Me.x1.Value = 1R
        '
        'SuperTabItem25
        '
        Me.SuperTabItem25.AttachedControl = Me.SuperTabControlPanel24
        Me.SuperTabItem25.GlobalItem = False
        Me.SuperTabItem25.Name = "SuperTabItem25"
        Me.SuperTabItem25.Text = "Series"
        '
        'SuperTabControlPanel25
        '
        Me.SuperTabControlPanel25.Controls.Add(Me.Panel49)
        Me.SuperTabControlPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel25.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel25.Name = "SuperTabControlPanel25"
        Me.SuperTabControlPanel25.Size = New System.Drawing.Size(722, 296)
        Me.SuperTabControlPanel25.TabIndex = 0
        Me.SuperTabControlPanel25.TabItem = Me.SuperTabItem26
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.Controls.Add(Me.TableLayoutPanel35)
        Me.Panel49.Controls.Add(Me.xyzodds)
        Me.Panel49.Controls.Add(Me.xyznormal)
        Me.Panel49.Controls.Add(Me.TableLayoutPanel15)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(0, 0)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(722, 296)
        Me.Panel49.TabIndex = 0
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel35.ColumnCount = 2
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.iflose, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.LabelX31, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.ifwin, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.LabelX29, 0, 0)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(45, 40)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 2
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(329, 75)
        Me.TableLayoutPanel35.TabIndex = 395
        '
        'iflose
        '
        Me.iflose.DisplayMember = "Text"
        Me.iflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iflose.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.iflose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.iflose.FormattingEnabled = True
        Me.iflose.ItemHeight = 20
        Me.iflose.Items.AddRange(New Object() {Me.ComboItem41, Me.ComboItem42, Me.ComboItem43, Me.ComboItem44, Me.ComboItem45, Me.ComboItem46, Me.ComboItem47, Me.ComboItem48})
        Me.iflose.Location = New System.Drawing.Point(98, 44)
        Me.iflose.Margin = New System.Windows.Forms.Padding(6)
        Me.iflose.Name = "iflose"
        Me.iflose.Size = New System.Drawing.Size(224, 26)
        Me.iflose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.iflose.TabIndex = 6
        '
        'ComboItem41
        '
        Me.ComboItem41.Text = "Go Up One Place"
        '
        'ComboItem42
        '
        Me.ComboItem42.Text = "Go Up Two Places"
        '
        'ComboItem43
        '
        Me.ComboItem43.Text = "Go Up Three Places"
        '
        'ComboItem44
        '
        Me.ComboItem44.Text = "Go Down One Place"
        '
        'ComboItem45
        '
        Me.ComboItem45.Text = "Go Down Two Places"
        '
        'ComboItem46
        '
        Me.ComboItem46.Text = "Go Down Three Places"
        '
        'ComboItem47
        '
        Me.ComboItem47.Text = "Do Nothing"
        '
        'ComboItem48
        '
        Me.ComboItem48.Text = "Go Back to The Beginning"
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Location = New System.Drawing.Point(4, 41)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(84, 30)
        Me.LabelX31.TabIndex = 310
        Me.LabelX31.Text = "If Lose"
        Me.LabelX31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ifwin
        '
        Me.ifwin.DisplayMember = "Text"
        Me.ifwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ifwin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ifwin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ifwin.FormattingEnabled = True
        Me.ifwin.ItemHeight = 20
        Me.ifwin.Items.AddRange(New Object() {Me.ComboItem33, Me.ComboItem34, Me.ComboItem35, Me.ComboItem36, Me.ComboItem37, Me.ComboItem38, Me.ComboItem39, Me.ComboItem40})
        Me.ifwin.Location = New System.Drawing.Point(98, 7)
        Me.ifwin.Margin = New System.Windows.Forms.Padding(6)
        Me.ifwin.Name = "ifwin"
        Me.ifwin.Size = New System.Drawing.Size(224, 26)
        Me.ifwin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ifwin.TabIndex = 5
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "Go Up One Place"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "Go Up Two Places"
        '
        'ComboItem35
        '
        Me.ComboItem35.Text = "Go Up Three Places"
        '
        'ComboItem36
        '
        Me.ComboItem36.Text = "Go Down One Place"
        '
        'ComboItem37
        '
        Me.ComboItem37.Text = "Go Down Two Places"
        '
        'ComboItem38
        '
        Me.ComboItem38.Text = "Go Down Three Places"
        '
        'ComboItem39
        '
        Me.ComboItem39.Text = "Do Nothing"
        '
        'ComboItem40
        '
        Me.ComboItem40.Text = "Go Back to The Beginning"
        '
        'LabelX29
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX29.Location = New System.Drawing.Point(4, 4)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(84, 30)
        Me.LabelX29.TabIndex = 309
        Me.LabelX29.Text = "If Win"
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'xyzodds
        '
        Me.xyzodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.xyzodds.Location = New System.Drawing.Point(20, 125)
        Me.xyzodds.Name = "xyzodds"
        Me.xyzodds.Size = New System.Drawing.Size(600, 23)
        Me.xyzodds.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyzodds.TabIndex = 2
        Me.xyzodds.Text = "Odds Dependent - Move Through the Series by the Odds Bands Below"
        '
        'xyznormal
        '
        Me.xyznormal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyznormal.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.xyznormal.Location = New System.Drawing.Point(20, 10)
        Me.xyznormal.Name = "xyznormal"
        Me.xyznormal.Size = New System.Drawing.Size(600, 23)
        Me.xyznormal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyznormal.TabIndex = 1
        Me.xyznormal.Text = "Normal - Move Through the Series by If Win / If Lose"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel18, 0, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(45, 152)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(620, 136)
        Me.TableLayoutPanel15.TabIndex = 396
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 3
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX33, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzlabel2, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo2, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzlabel1, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX32, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo3, 2, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzodds2, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo1, 2, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzodds1, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Panel53, 1, 3)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 4
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(620, 136)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Location = New System.Drawing.Point(4, 4)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(229, 26)
        Me.LabelX33.TabIndex = 0
        Me.LabelX33.Text = "If Win && Odds <"
        '
        'xyzlabel2
        '
        Me.xyzlabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzlabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzlabel2.Location = New System.Drawing.Point(4, 70)
        Me.xyzlabel2.Name = "xyzlabel2"
        Me.xyzlabel2.Size = New System.Drawing.Size(229, 26)
        Me.xyzlabel2.TabIndex = 1
        Me.xyzlabel2.Text = "If Win && Odds >= 2.1 Then"
        '
        'xyzoddsdo2
        '
        Me.xyzoddsdo2.DisplayMember = "Text"
        Me.xyzoddsdo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.xyzoddsdo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.xyzoddsdo2.FormattingEnabled = True
        Me.xyzoddsdo2.ItemHeight = 20
        Me.xyzoddsdo2.Items.AddRange(New Object() {Me.ComboItem25, Me.ComboItem26, Me.ComboItem27, Me.ComboItem28, Me.ComboItem29, Me.ComboItem30, Me.ComboItem31, Me.ComboItem32})
        Me.xyzoddsdo2.Location = New System.Drawing.Point(335, 40)
        Me.xyzoddsdo2.Margin = New System.Windows.Forms.Padding(6)
        Me.xyzoddsdo2.Name = "xyzoddsdo2"
        Me.xyzoddsdo2.Size = New System.Drawing.Size(278, 26)
        Me.xyzoddsdo2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyzoddsdo2.TabIndex = 5
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "Go Up One Place"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "Go Up Two Places"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "Go Up Three Places"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "Go Down One Place"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "Go Down Two Places"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "Go Down Three Places"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "Do Nothing"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "Go Back to The Beginning"
        '
        'xyzlabel1
        '
        Me.xyzlabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzlabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzlabel1.Location = New System.Drawing.Point(4, 37)
        Me.xyzlabel1.Name = "xyzlabel1"
        Me.xyzlabel1.Size = New System.Drawing.Size(229, 26)
        Me.xyzlabel1.TabIndex = 2
        Me.xyzlabel1.Text = "If Win && Odds >= 1.5 And < "
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX32.Location = New System.Drawing.Point(4, 103)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(229, 29)
        Me.LabelX32.TabIndex = 3
        Me.LabelX32.Text = "If Lose"
        '
        'xyzoddsdo3
        '
        Me.xyzoddsdo3.DisplayMember = "Text"
        Me.xyzoddsdo3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.xyzoddsdo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.xyzoddsdo3.FormattingEnabled = True
        Me.xyzoddsdo3.ItemHeight = 20
        Me.xyzoddsdo3.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16})
        Me.xyzoddsdo3.Location = New System.Drawing.Point(335, 73)
        Me.xyzoddsdo3.Margin = New System.Windows.Forms.Padding(6)
        Me.xyzoddsdo3.Name = "xyzoddsdo3"
        Me.xyzoddsdo3.Size = New System.Drawing.Size(278, 26)
        Me.xyzoddsdo3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyzoddsdo3.TabIndex = 6
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Go Up One Place"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Go Up Two Places"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Go Up Three Places"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Go Down One Place"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Go Down Two Places"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "Go Down Three Places"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "Do Nothing"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "Go Back to The Beginning"
        '
        'xyzodds2
        '
        Me.xyzodds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzodds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyzodds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzodds2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzodds2.Increment = 0.01R
        Me.xyzodds2.Location = New System.Drawing.Point(242, 38)
        Me.xyzodds2.Margin = New System.Windows.Forms.Padding(5)
        Me.xyzodds2.MaxValue = 1000.0R
        Me.xyzodds2.MinValue = 1.01R
        Me.xyzodds2.Name = "xyzodds2"
        Me.xyzodds2.ShowUpDown = True
        Me.xyzodds2.Size = New System.Drawing.Size(80, 22)
        Me.xyzodds2.TabIndex = 8
        Me.xyzodds2.Value = 2.1R
        '
        'xyzoddsdo1
        '
        Me.xyzoddsdo1.DisplayMember = "Text"
        Me.xyzoddsdo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.xyzoddsdo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.xyzoddsdo1.FormattingEnabled = True
        Me.xyzoddsdo1.ItemHeight = 20
        Me.xyzoddsdo1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8})
        Me.xyzoddsdo1.Location = New System.Drawing.Point(335, 7)
        Me.xyzoddsdo1.Margin = New System.Windows.Forms.Padding(6)
        Me.xyzoddsdo1.Name = "xyzoddsdo1"
        Me.xyzoddsdo1.Size = New System.Drawing.Size(278, 26)
        Me.xyzoddsdo1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyzoddsdo1.TabIndex = 4
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Go Up One Place"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Go Up Two Places"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Go Up Three Places"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Go Down One Place"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Go Down Two Places"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Go Down Three Places"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Do Nothing"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Go Back to The Beginning"
        '
        'xyzodds1
        '
        Me.xyzodds1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzodds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyzodds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzodds1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzodds1.Increment = 0.01R
        Me.xyzodds1.Location = New System.Drawing.Point(242, 5)
        Me.xyzodds1.Margin = New System.Windows.Forms.Padding(5)
        Me.xyzodds1.MaxValue = 1000.0R
        Me.xyzodds1.MinValue = 1.01R
        Me.xyzodds1.Name = "xyzodds1"
        Me.xyzodds1.ShowUpDown = True
        Me.xyzodds1.Size = New System.Drawing.Size(80, 22)
        Me.xyzodds1.TabIndex = 7
        Me.xyzodds1.Value = 1.5R
        '
        'Panel53
        '
        Me.TableLayoutPanel18.SetColumnSpan(Me.Panel53, 2)
        Me.Panel53.Controls.Add(Me.xyzoddsdolose)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(237, 100)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(382, 35)
        Me.Panel53.TabIndex = 9
        '
        'xyzoddsdolose
        '
        Me.xyzoddsdolose.DisplayMember = "Text"
        Me.xyzoddsdolose.Dock = System.Windows.Forms.DockStyle.Top
        Me.xyzoddsdolose.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.xyzoddsdolose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.xyzoddsdolose.FormattingEnabled = True
        Me.xyzoddsdolose.ItemHeight = 20
        Me.xyzoddsdolose.Items.AddRange(New Object() {Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24})
        Me.xyzoddsdolose.Location = New System.Drawing.Point(6, 6)
        Me.xyzoddsdolose.Margin = New System.Windows.Forms.Padding(6)
        Me.xyzoddsdolose.Name = "xyzoddsdolose"
        Me.xyzoddsdolose.Size = New System.Drawing.Size(370, 26)
        Me.xyzoddsdolose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.xyzoddsdolose.TabIndex = 0
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "Go Up One Place"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Go Up Two Places"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Go Up Three Places"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "Go Down One Place"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "Go Down Two Places"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "Go Down Three Places"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "Do Nothing"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "Go Back to The Beginning"
        '
        'SuperTabItem26
        '
        Me.SuperTabItem26.AttachedControl = Me.SuperTabControlPanel25
        Me.SuperTabItem26.GlobalItem = False
        Me.SuperTabItem26.Name = "SuperTabItem26"
        Me.SuperTabItem26.Text = "Win / Lose Steps"
        '
        'SuperTabItem13
        '
        Me.SuperTabItem13.AttachedControl = Me.SuperTabControlPanel13
        Me.SuperTabItem13.GlobalItem = False
        Me.SuperTabItem13.Name = "SuperTabItem13"
        Me.SuperTabItem13.Text = "XYZ"
        '
        'SuperTabControlPanel12
        '
        Me.SuperTabControlPanel12.Controls.Add(Me.Panel20)
        Me.SuperTabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel12.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel12.Name = "SuperTabControlPanel12"
        Me.SuperTabControlPanel12.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel12.TabIndex = 0
        Me.SuperTabControlPanel12.TabItem = Me.SuperTabItem12
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Controls.Add(Me.TableLayoutPanel31)
        Me.Panel20.Controls.Add(Me.TableLayoutPanel30)
        Me.Panel20.Controls.Add(Me.ht4l)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(722, 321)
        Me.Panel20.TabIndex = 2
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 2
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.phantomno, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.phantomodds, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX70, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX69, 0, 1)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(244, 215)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(340, 92)
        Me.TableLayoutPanel31.TabIndex = 0
        '
        'phantomno
        '
        Me.phantomno.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.phantomno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.phantomno.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.phantomno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.phantomno.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phantomno.Location = New System.Drawing.Point(224, 5)
        Me.phantomno.Margin = New System.Windows.Forms.Padding(5)
        Me.phantomno.MaxValue = 1000
        Me.phantomno.MinValue = 0
        Me.phantomno.Name = "phantomno"
        Me.phantomno.ShowUpDown = True
        Me.phantomno.Size = New System.Drawing.Size(90, 25)
        Me.phantomno.TabIndex = 0
        Me.phantomno.Value = 0
        '
        'phantomodds
        '
        Me.phantomodds.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.phantomodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.phantomodds.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.phantomodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.phantomodds.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phantomodds.Increment = 0.01R
        Me.phantomodds.Location = New System.Drawing.Point(224, 55)
        Me.phantomodds.Margin = New System.Windows.Forms.Padding(5)
        Me.phantomodds.MaxValue = 1000.0R
        Me.phantomodds.MinValue = 1.01R
        Me.phantomodds.Name = "phantomodds"
        Me.phantomodds.Size = New System.Drawing.Size(90, 25)
        Me.phantomodds.TabIndex = 1
        Me.phantomodds.Value = 2.0R
        '
        'LabelX70
        '
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX70.Location = New System.Drawing.Point(3, 3)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(213, 44)
        Me.LabelX70.TabIndex = 362
        Me.LabelX70.Text = "Number of Phantom Bets"
        '
        'LabelX69
        '
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX69.Location = New System.Drawing.Point(3, 53)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(213, 44)
        Me.LabelX69.TabIndex = 363
        Me.LabelX69.Text = "Phantom Bet Odds"
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 2
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.ht1l, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.ht2l, 1, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.ht3l, 1, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX67, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX64, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX68, 0, 2)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(244, 30)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 3
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(340, 140)
        Me.TableLayoutPanel30.TabIndex = 1
        '
        'ht1l
        '
        Me.ht1l.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ht1l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ht1l.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ht1l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht1l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ht1l.Increment = 0.01R
        Me.ht1l.Location = New System.Drawing.Point(245, 5)
        Me.ht1l.Margin = New System.Windows.Forms.Padding(5)
        Me.ht1l.MaxValue = 100000000.0R
        Me.ht1l.MinValue = 10.0R
        Me.ht1l.Name = "ht1l"
        Me.ht1l.Size = New System.Drawing.Size(90, 30)
        Me.ht1l.TabIndex = 0
        Me.ht1l.Value = 100.0R
        '
        'ht2l
        '
        Me.ht2l.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ht2l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ht2l.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ht2l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht2l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ht2l.Increment = 0.01R
        Me.ht2l.Location = New System.Drawing.Point(245, 51)
        Me.ht2l.Margin = New System.Windows.Forms.Padding(5)
        Me.ht2l.MaxValue = 100.0R
        Me.ht2l.MinValue = 0.01R
        Me.ht2l.Name = "ht2l"
        Me.ht2l.Size = New System.Drawing.Size(90, 30)
        Me.ht2l.TabIndex = 1
        Me.ht2l.Value = 1.0R
        '
        'ht3l
        '
        Me.ht3l.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ht3l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ht3l.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ht3l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht3l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ht3l.Location = New System.Drawing.Point(245, 97)
        Me.ht3l.Margin = New System.Windows.Forms.Padding(5)
        Me.ht3l.MaxValue = 1000
        Me.ht3l.MinValue = 1
        Me.ht3l.Name = "ht3l"
        Me.ht3l.ShowUpDown = True
        Me.ht3l.Size = New System.Drawing.Size(90, 30)
        Me.ht3l.TabIndex = 2
        Me.ht3l.Value = 10
    End Sub

End Class
