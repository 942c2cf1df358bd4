Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'layxyz13
        '
        Me.layxyz13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz13.Increment = 0.01R
        Me.layxyz13.Location = New System.Drawing.Point(291, 41)
        Me.layxyz13.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz13.MaxValue = 1000000R
        Me.layxyz13.MinValue = 0.01R
        Me.layxyz13.Name = "layxyz13"
        Me.layxyz13.Size = New System.Drawing.Size(46, 22)
        Me.layxyz13.TabIndex = 20
        Me.layxyz13.Value = 1R
        '
        'layxyz12
        '
        Me.layxyz12.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz12.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz12.Increment = 0.01R
        Me.layxyz12.Location = New System.Drawing.Point(234, 41)
        Me.layxyz12.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz12.MaxValue = 1000000R
        Me.layxyz12.MinValue = 0.01R
        Me.layxyz12.Name = "layxyz12"
        Me.layxyz12.Size = New System.Drawing.Size(46, 22)
        Me.layxyz12.TabIndex = 19
        Me.layxyz12.Value = 1R
        '
        'layxyz11
        '
        Me.layxyz11.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz11.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz11.Increment = 0.01R
        Me.layxyz11.Location = New System.Drawing.Point(177, 41)
        Me.layxyz11.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz11.MaxValue = 1000000R
        Me.layxyz11.MinValue = 0.01R
        Me.layxyz11.Name = "layxyz11"
        Me.layxyz11.Size = New System.Drawing.Size(46, 22)
        Me.layxyz11.TabIndex = 18
        Me.layxyz11.Value = 1R
        '
        'layxyz10
        '
        Me.layxyz10.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz10.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz10.Increment = 0.01R
        Me.layxyz10.Location = New System.Drawing.Point(120, 41)
        Me.layxyz10.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz10.MaxValue = 1000000R
        Me.layxyz10.MinValue = 0.01R
        Me.layxyz10.Name = "layxyz10"
        Me.layxyz10.Size = New System.Drawing.Size(46, 22)
        Me.layxyz10.TabIndex = 17
        Me.layxyz10.Value = 1R
        '
        'layxyz9
        '
        Me.layxyz9.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz9.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz9.Increment = 0.01R
        Me.layxyz9.Location = New System.Drawing.Point(63, 41)
        Me.layxyz9.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz9.MaxValue = 1000000R
        Me.layxyz9.MinValue = 0.01R
        Me.layxyz9.Name = "layxyz9"
        Me.layxyz9.Size = New System.Drawing.Size(46, 22)
        Me.layxyz9.TabIndex = 16
        Me.layxyz9.Value = 1R
        '
        'layxyz8
        '
        Me.layxyz8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz8.Increment = 0.01R
        Me.layxyz8.Location = New System.Drawing.Point(6, 41)
        Me.layxyz8.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz8.MaxValue = 1000000R
        Me.layxyz8.MinValue = 0.01R
        Me.layxyz8.Name = "layxyz8"
        Me.layxyz8.Size = New System.Drawing.Size(46, 22)
        Me.layxyz8.TabIndex = 15
        Me.layxyz8.Value = 1R
        '
        'layxyz7
        '
        Me.layxyz7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz7.Increment = 0.01R
        Me.layxyz7.Location = New System.Drawing.Point(348, 6)
        Me.layxyz7.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz7.MaxValue = 1000000R
        Me.layxyz7.MinValue = 0.01R
        Me.layxyz7.Name = "layxyz7"
        Me.layxyz7.Size = New System.Drawing.Size(47, 22)
        Me.layxyz7.TabIndex = 14
        Me.layxyz7.Value = 1R
        '
        'layxyz6
        '
        Me.layxyz6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz6.Increment = 0.01R
        Me.layxyz6.Location = New System.Drawing.Point(291, 6)
        Me.layxyz6.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz6.MaxValue = 1000000R
        Me.layxyz6.MinValue = 0.01R
        Me.layxyz6.Name = "layxyz6"
        Me.layxyz6.Size = New System.Drawing.Size(46, 22)
        Me.layxyz6.TabIndex = 13
        Me.layxyz6.Value = 1R
        '
        'layxyz5
        '
        Me.layxyz5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz5.Increment = 0.01R
        Me.layxyz5.Location = New System.Drawing.Point(234, 6)
        Me.layxyz5.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz5.MaxValue = 1000000R
        Me.layxyz5.MinValue = 0.01R
        Me.layxyz5.Name = "layxyz5"
        Me.layxyz5.Size = New System.Drawing.Size(46, 22)
        Me.layxyz5.TabIndex = 12
        Me.layxyz5.Value = 1R
        '
        'layxyz4
        '
        Me.layxyz4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz4.Increment = 0.01R
        Me.layxyz4.Location = New System.Drawing.Point(177, 6)
        Me.layxyz4.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz4.MaxValue = 1000000R
        Me.layxyz4.MinValue = 0.01R
        Me.layxyz4.Name = "layxyz4"
        Me.layxyz4.Size = New System.Drawing.Size(46, 22)
        Me.layxyz4.TabIndex = 11
        Me.layxyz4.Value = 1R
        '
        'layxyz3
        '
        Me.layxyz3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz3.Increment = 0.01R
        Me.layxyz3.Location = New System.Drawing.Point(120, 6)
        Me.layxyz3.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz3.MaxValue = 1000000R
        Me.layxyz3.MinValue = 0.01R
        Me.layxyz3.Name = "layxyz3"
        Me.layxyz3.Size = New System.Drawing.Size(46, 22)
        Me.layxyz3.TabIndex = 10
        Me.layxyz3.Value = 1R
        '
        'layxyz2
        '
        Me.layxyz2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz2.Increment = 0.01R
        Me.layxyz2.Location = New System.Drawing.Point(63, 6)
        Me.layxyz2.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz2.MaxValue = 1000000R
        Me.layxyz2.MinValue = 0.01R
        Me.layxyz2.Name = "layxyz2"
        Me.layxyz2.Size = New System.Drawing.Size(46, 22)
        Me.layxyz2.TabIndex = 9
        Me.layxyz2.Value = 1R
        '
        'layxyz1
        '
        Me.layxyz1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layxyz1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz1.Increment = 0.01R
        Me.layxyz1.Location = New System.Drawing.Point(6, 6)
        Me.layxyz1.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz1.MaxValue = 1000000R
        Me.layxyz1.MinValue = 0.01R
        Me.layxyz1.Name = "layxyz1"
        Me.layxyz1.Size = New System.Drawing.Size(46, 22)
        Me.layxyz1.TabIndex = 8
        Me.layxyz1.Value = 1R
        '
        'SuperTabItem35
        '
        Me.SuperTabItem35.AttachedControl = Me.SuperTabControlPanel35
        Me.SuperTabItem35.GlobalItem = False
        Me.SuperTabItem35.Name = "SuperTabItem35"
        Me.SuperTabItem35.Text = "XYZ Lay"
        '
        'SuperTabControlPanel33
        '
        Me.SuperTabControlPanel33.Controls.Add(Me.Panel34)
        Me.SuperTabControlPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel33.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel33.Name = "SuperTabControlPanel33"
        Me.SuperTabControlPanel33.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel33.TabIndex = 0
        Me.SuperTabControlPanel33.TabItem = Me.SuperTabItem33
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.Controls.Add(Me.layhiprotreatlossc)
        Me.Panel34.Controls.Add(Me.layhiprolink)
        Me.Panel34.Controls.Add(Me.TableLayoutPanel56)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(722, 321)
        Me.Panel34.TabIndex = 4
        '
        'layhiprotreatlossc
        '
        '
        '
        '
        Me.layhiprotreatlossc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layhiprotreatlossc.Location = New System.Drawing.Point(182, 233)
        Me.layhiprotreatlossc.Name = "layhiprotreatlossc"
        Me.layhiprotreatlossc.Size = New System.Drawing.Size(341, 35)
        Me.layhiprotreatlossc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layhiprotreatlossc.TabIndex = 337
        Me.layhiprotreatlossc.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchi" &
    "ng)"
        '
        'layhiprolink
        '
        '
        '
        '
        Me.layhiprolink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layhiprolink.Location = New System.Drawing.Point(183, 190)
        Me.layhiprolink.Name = "layhiprolink"
        Me.layhiprolink.Size = New System.Drawing.Size(284, 23)
        Me.layhiprolink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layhiprolink.TabIndex = 2
        Me.layhiprolink.Text = "Link Initial Stake to Cumulative Total"
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.ColumnCount = 2
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel56.Controls.Add(Me.layhiprostart, 1, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.LabelX100, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.layhiproper, 1, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.LabelX116, 0, 1)
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(183, 81)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 2
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel56.TabIndex = 335
        '
        'layhiprostart
        '
        Me.layhiprostart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layhiprostart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layhiprostart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layhiprostart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layhiprostart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layhiprostart.Increment = 0.01R
        Me.layhiprostart.Location = New System.Drawing.Point(193, 10)
        Me.layhiprostart.Margin = New System.Windows.Forms.Padding(10)
        Me.layhiprostart.MaxValue = 100000000R
        Me.layhiprostart.MinValue = 10R
        Me.layhiprostart.Name = "layhiprostart"
        Me.layhiprostart.Size = New System.Drawing.Size(70, 25)
        Me.layhiprostart.TabIndex = 0
        Me.layhiprostart.Value = 100R
        '
        'LabelX100
        '
        '
        '
        '
        Me.LabelX100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX100.Location = New System.Drawing.Point(3, 3)
        Me.LabelX100.Name = "LabelX100"
        Me.LabelX100.Size = New System.Drawing.Size(177, 37)
        Me.LabelX100.TabIndex = 331
        Me.LabelX100.Text = "Start Bank"
        '
        'layhiproper
        '
        Me.layhiproper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layhiproper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.layhiproper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layhiproper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layhiproper.Increment = 0.01R
        Me.layhiproper.Location = New System.Drawing.Point(193, 53)
        Me.layhiproper.Margin = New System.Windows.Forms.Padding(10)
        Me.layhiproper.MaxValue = 1000.0R
        Me.layhiproper.MinValue = 0.01R
        Me.layhiproper.Name = "layhiproper"
        Me.layhiproper.ShowUpDown = True
        Me.layhiproper.Size = New System.Drawing.Size(70, 25)
        Me.layhiproper.TabIndex = 1
        Me.layhiproper.Value = 1R
        '
        'LabelX116
        '
        '
        '
        '
        Me.LabelX116.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX116.Location = New System.Drawing.Point(3, 46)
        Me.LabelX116.Name = "LabelX116"
        Me.LabelX116.Size = New System.Drawing.Size(177, 37)
        Me.LabelX116.TabIndex = 329
        Me.LabelX116.Text = "Percent % To Bet"
        '
        'SuperTabItem33
        '
        Me.SuperTabItem33.AttachedControl = Me.SuperTabControlPanel33
        Me.SuperTabItem33.GlobalItem = False
        Me.SuperTabItem33.Name = "SuperTabItem33"
        Me.SuperTabItem33.Text = "HiPro Lay"
        '
        'SuperTabControlPanel28
        '
        Me.SuperTabControlPanel28.Controls.Add(Me.Panel5)
        Me.SuperTabControlPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel28.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel28.Name = "SuperTabControlPanel28"
        Me.SuperTabControlPanel28.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel28.TabIndex = 0
        Me.SuperTabControlPanel28.TabItem = Me.SuperTabItem29
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.marianewday)
        Me.Panel5.Controls.Add(Me.TableLayoutPanel69)
        Me.Panel5.Controls.Add(Me.marialiabuse)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel10)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(722, 321)
        Me.Panel5.TabIndex = 4
        '
        'marianewday
        '
        '
        '
        '
        Me.marianewday.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.marianewday.Location = New System.Drawing.Point(344, 176)
        Me.marianewday.Name = "marianewday"
        Me.marianewday.Size = New System.Drawing.Size(362, 43)
        Me.marianewday.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.marianewday.TabIndex = 16
        Me.marianewday.Text = "Re-Calculate the stake at the start of every new day"
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.ColumnCount = 2
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.mariabets, 0, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.mariabank, 1, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.LabelX139, 0, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.LabelX144, 0, 1)
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(344, 59)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 2
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(362, 93)
        Me.TableLayoutPanel69.TabIndex = 336
        '
        'mariabets
        '
        Me.mariabets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariabets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariabets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariabets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariabets.Location = New System.Drawing.Point(272, 56)
        Me.mariabets.Margin = New System.Windows.Forms.Padding(10)
        Me.mariabets.MaxValue = 1000
        Me.mariabets.MinValue = 1
        Me.mariabets.Name = "mariabets"
        Me.mariabets.ShowUpDown = True
        Me.mariabets.Size = New System.Drawing.Size(80, 25)
        Me.mariabets.TabIndex = 15
        Me.mariabets.Value = 4
        '
        'mariabank
        '
        Me.mariabank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariabank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariabank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariabank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariabank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mariabank.Increment = 0.01R
        Me.mariabank.Location = New System.Drawing.Point(272, 10)
        Me.mariabank.Margin = New System.Windows.Forms.Padding(10)
        Me.mariabank.MaxValue = 100000000R
        Me.mariabank.MinValue = 10R
        Me.mariabank.Name = "mariabank"
        Me.mariabank.Size = New System.Drawing.Size(80, 25)
        Me.mariabank.TabIndex = 14
        Me.mariabank.Value = 100R
        '
        'LabelX139
        '
        '
        '
        '
        Me.LabelX139.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX139.Location = New System.Drawing.Point(3, 3)
        Me.LabelX139.Name = "LabelX139"
        Me.LabelX139.Size = New System.Drawing.Size(256, 40)
        Me.LabelX139.TabIndex = 331
        Me.LabelX139.Text = "Start Bank"
        '
        'LabelX144
        '
        '
        '
        '
        Me.LabelX144.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX144.Location = New System.Drawing.Point(3, 49)
        Me.LabelX144.Name = "LabelX144"
        Me.LabelX144.Size = New System.Drawing.Size(256, 41)
        Me.LabelX144.TabIndex = 329
        Me.LabelX144.Text = "Re-Calculate Stake/Liability after x Amount of Bets Per Day"
        Me.LabelX144.WordWrap = True
        '
        'marialiabuse
        '
        '
        '
        '
        Me.marialiabuse.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.marialiabuse.Location = New System.Drawing.Point(344, 242)
        Me.marialiabuse.Name = "marialiabuse"
        Me.marialiabuse.Size = New System.Drawing.Size(273, 26)
        Me.marialiabuse.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.marialiabuse.TabIndex = 17
        Me.marialiabuse.Text = "Use Liability instead of Stakes"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(32, 17)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(320, 36)
        Me.Label63.TabIndex = 300
        Me.Label63.Text = "Default Odds Ranges are 3.5 , 7.5 and 11.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Default Percent to Bet is 1%, 0.6% and 0.4%  "
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoubleBufferedTableLayoutPanel10
        '
        Me.DoubleBufferedTableLayoutPanel10.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel10.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.05882!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.05882!))
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap6, 3, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap5, 3, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap4, 3, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap3, 3, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial6, 1, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap2, 3, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial3, 1, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap1, 3, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial5, 1, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial4, 1, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial2, 1, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial1, 1, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label73, 0, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label64, 0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label54, 0, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label1, 0, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label2, 0, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label65, 3, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.NewPanel13, 2, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.NewPanel18, 2, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label74, 0, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label75, 0, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariabands, 0, 4)
        Me.DoubleBufferedTableLayoutPanel10.Location = New System.Drawing.Point(34, 59)
        Me.DoubleBufferedTableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel10.Name = "DoubleBufferedTableLayoutPanel10"
        Me.DoubleBufferedTableLayoutPanel10.RowCount = 8
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.DoubleBufferedTableLayoutPanel10.Size = New System.Drawing.Size(293, 258)
        Me.DoubleBufferedTableLayoutPanel10.TabIndex = 1
        '
        'mariap6
        '
        '
        '
        '
        Me.mariap6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap6.Increment = 0.1R
        Me.mariap6.Location = New System.Drawing.Point(173, 228)
        Me.mariap6.MaxValue = 100.0R
        Me.mariap6.MinValue = 0.01R
        Me.mariap6.Name = "mariap6"
        Me.mariap6.ShowUpDown = True
        Me.mariap6.Size = New System.Drawing.Size(116, 25)
        Me.mariap6.TabIndex = 13
        Me.mariap6.Value = 0.3R
        '
        'mariap5
        '
        '
        '
        '
        Me.mariap5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap5.Increment = 0.1R
        Me.mariap5.Location = New System.Drawing.Point(173, 196)
        Me.mariap5.MaxValue = 100.0R
        Me.mariap5.MinValue = 0.01R
        Me.mariap5.Name = "mariap5"
        Me.mariap5.ShowUpDown = True
        Me.mariap5.Size = New System.Drawing.Size(116, 25)
        Me.mariap5.TabIndex = 11
        Me.mariap5.Value = 0.6R
        '
        'mariap4
        '
        '
        '
        '
        Me.mariap4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap4.Increment = 0.1R
        Me.mariap4.Location = New System.Drawing.Point(173, 164)
        Me.mariap4.MaxValue = 100.0R
        Me.mariap4.MinValue = 0.01R
        Me.mariap4.Name = "mariap4"
        Me.mariap4.ShowUpDown = True
        Me.mariap4.Size = New System.Drawing.Size(116, 25)
        Me.mariap4.TabIndex = 9
        Me.mariap4.Value = 1R
        '
        'mariap3
        '
        '
        '
        '
        Me.mariap3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap3.Increment = 0.1R
        Me.mariap3.Location = New System.Drawing.Point(173, 100)
        Me.mariap3.MaxValue = 100.0R
        Me.mariap3.MinValue = 0.01R
        Me.mariap3.Name = "mariap3"
        Me.mariap3.ShowUpDown = True
        Me.mariap3.Size = New System.Drawing.Size(116, 25)
        Me.mariap3.TabIndex = 6
        Me.mariap3.Value = 0.3R
        '
        'marial6
        '
        '
        '
        '
        Me.marial6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial6.Increment = 0.1R
        Me.marial6.Location = New System.Drawing.Point(35, 228)
        Me.marial6.MaxValue = 1000.0R
        Me.marial6.MinValue = 1.6R
        Me.marial6.Name = "marial6"
        Me.marial6.ShowUpDown = True
        Me.marial6.Size = New System.Drawing.Size(115, 25)
        Me.marial6.TabIndex = 12
        Me.marial6.Value = 11.0R
        '
        'mariap2
        '
        '
        '
        '
        Me.mariap2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap2.Increment = 0.1R
        Me.mariap2.Location = New System.Drawing.Point(173, 68)
        Me.mariap2.MaxValue = 100.0R
        Me.mariap2.MinValue = 0.01R
        Me.mariap2.Name = "mariap2"
        Me.mariap2.ShowUpDown = True
        Me.mariap2.Size = New System.Drawing.Size(116, 25)
        Me.mariap2.TabIndex = 3
        Me.mariap2.Value = 0.6R
        '
        'marial3
        '
        '
        '
        '
        Me.marial3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial3.Increment = 0.1R
        Me.marial3.Location = New System.Drawing.Point(35, 100)
        Me.marial3.MaxValue = 1000.0R
        Me.marial3.MinValue = 1.3R
        Me.marial3.Name = "marial3"
        Me.marial3.ShowUpDown = True
        Me.marial3.Size = New System.Drawing.Size(115, 25)
        Me.marial3.TabIndex = 5
        Me.marial3.Value = 11.0R
        '
        'mariap1
        '
        '
        '
        '
        Me.mariap1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mariap1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mariap1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mariap1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariap1.Increment = 0.1R
        Me.mariap1.Location = New System.Drawing.Point(173, 36)
        Me.mariap1.MaxValue = 100.0R
        Me.mariap1.MinValue = 0.01R
        Me.mariap1.Name = "mariap1"
        Me.mariap1.ShowUpDown = True
        Me.mariap1.Size = New System.Drawing.Size(116, 25)
        Me.mariap1.TabIndex = 1
        Me.mariap1.Value = 1R
        '
        'marial5
        '
        '
        '
        '
        Me.marial5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial5.Increment = 0.1R
        Me.marial5.Location = New System.Drawing.Point(35, 196)
        Me.marial5.MaxValue = 1000.0R
        Me.marial5.MinValue = 1.5R
        Me.marial5.Name = "marial5"
        Me.marial5.ShowUpDown = True
        Me.marial5.Size = New System.Drawing.Size(115, 25)
        Me.marial5.TabIndex = 10
        Me.marial5.Value = 7.5R
        '
        'marial4
        '
        '
        '
        '
        Me.marial4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial4.Increment = 0.1R
        Me.marial4.Location = New System.Drawing.Point(35, 164)
        Me.marial4.MaxValue = 1000.0R
        Me.marial4.MinValue = 1.4R
        Me.marial4.Name = "marial4"
        Me.marial4.ShowUpDown = True
        Me.marial4.Size = New System.Drawing.Size(115, 25)
        Me.marial4.TabIndex = 8
        Me.marial4.Value = 3.5R
        '
        'marial2
        '
        '
        '
        '
        Me.marial2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial2.Increment = 0.1R
        Me.marial2.Location = New System.Drawing.Point(35, 68)
        Me.marial2.MaxValue = 990.0R
        Me.marial2.MinValue = 1.2R
        Me.marial2.Name = "marial2"
        Me.marial2.ShowUpDown = True
        Me.marial2.Size = New System.Drawing.Size(115, 25)
        Me.marial2.TabIndex = 2
        Me.marial2.Value = 7.5R
        '
        'marial1
        '
        '
        '
        '
        Me.marial1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marial1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marial1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marial1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marial1.Increment = 0.1R
        Me.marial1.Location = New System.Drawing.Point(35, 36)
        Me.marial1.MaxValue = 980.0R
        Me.marial1.MinValue = 1.1R
        Me.marial1.Name = "marial1"
        Me.marial1.ShowUpDown = True
        Me.marial1.Size = New System.Drawing.Size(115, 25)
        Me.marial1.TabIndex = 0
        Me.marial1.Value = 3.5R
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(1, 161)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 31)
        Me.Label73.TabIndex = 306
        Me.Label73.Text = " <= "
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel10.SetColumnSpan(Me.Label64, 2)
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(1, 1)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(152, 31)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Odds Range"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Location = New System.Drawing.Point(1, 33)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 31)
        Me.Label54.TabIndex = 293
        Me.Label54.Text = " <= "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(1, 65)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 31)
        Me.Label1.TabIndex = 294
        Me.Label1.Text = "<="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(1, 97)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 31)
        Me.Label2.TabIndex = 295
        Me.Label2.Text = "<="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.Location = New System.Drawing.Point(170, 1)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(122, 31)
        Me.Label65.TabIndex = 299
        Me.Label65.Text = "% of Bank"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel13
        '
        Me.NewPanel13.BackColor = System.Drawing.Color.Transparent
        Me.NewPanel13.Controls.Add(Me.Panel40)
        Me.NewPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel13.Location = New System.Drawing.Point(154, 1)
        Me.NewPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel13.Name = "NewPanel13"
        Me.DoubleBufferedTableLayoutPanel10.SetRowSpan(Me.NewPanel13, 4)
        Me.NewPanel13.Size = New System.Drawing.Size(15, 127)
        Me.NewPanel13.TabIndex = 303
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(0, 0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(15, 127)
        Me.Panel40.TabIndex = 0
        '
        'NewPanel18
        '
        Me.NewPanel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.NewPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel18.Location = New System.Drawing.Point(154, 161)
        Me.NewPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel18.Name = "NewPanel18"
        Me.DoubleBufferedTableLayoutPanel10.SetRowSpan(Me.NewPanel18, 3)
        Me.NewPanel18.Size = New System.Drawing.Size(15, 96)
        Me.NewPanel18.TabIndex = 305
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(1, 193)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 31)
        Me.Label74.TabIndex = 307
        Me.Label74.Text = " <= "
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(1, 225)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 32)
        Me.Label75.TabIndex = 308
        Me.Label75.Text = " <= "
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mariabands
        '
        Me.mariabands.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.mariabands.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleBufferedTableLayoutPanel10.SetColumnSpan(Me.mariabands, 4)
        Me.mariabands.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariabands.Location = New System.Drawing.Point(11, 129)
        Me.mariabands.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.mariabands.Name = "mariabands"
        Me.mariabands.Size = New System.Drawing.Size(281, 31)
        Me.mariabands.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.mariabands.TabIndex = 7
        Me.mariabands.Text = "Use Additional Bands Below "
        '
        'SuperTabItem29
        '
        Me.SuperTabItem29.AttachedControl = Me.SuperTabControlPanel28
        Me.SuperTabItem29.GlobalItem = False
        Me.SuperTabItem29.Name = "SuperTabItem29"
        Me.SuperTabItem29.Text = "Maria Lay"
        '
        'SuperTabControlPanel27
        '
        Me.SuperTabControlPanel27.Controls.Add(Me.Panel4)
        Me.SuperTabControlPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel27.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel27.Name = "SuperTabControlPanel27"
        Me.SuperTabControlPanel27.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel27.TabIndex = 0
        Me.SuperTabControlPanel27.TabItem = Me.SuperTabItem28
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.mixedusenumberbets)
        Me.Panel4.Controls.Add(Me.mixednumberbets)
        Me.Panel4.Controls.Add(Me.mixedratchet)
        Me.Panel4.Controls.Add(Me.mixedrecalc)
        Me.Panel4.Controls.Add(Me.TableLayoutPanel51)
        Me.Panel4.Controls.Add(Me.reversemix)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(722, 321)
        Me.Panel4.TabIndex = 4
        '
        'mixedusenumberbets
        '
        '
        '
        '
        Me.mixedusenumberbets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mixedusenumberbets.Location = New System.Drawing.Point(124, 240)
        Me.mixedusenumberbets.Name = "mixedusenumberbets"
        Me.mixedusenumberbets.Size = New System.Drawing.Size(319, 23)
        Me.mixedusenumberbets.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.mixedusenumberbets.TabIndex = 6
        Me.mixedusenumberbets.Text = "Re-Calculate Stake/Liability after x Amount of Bets"
        '
        'mixednumberbets
        '
        Me.mixednumberbets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.mixednumberbets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.mixednumberbets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.mixednumberbets.Location = New System.Drawing.Point(456, 238)
        Me.mixednumberbets.Margin = New System.Windows.Forms.Padding(10)
        Me.mixednumberbets.MaxValue = 1000000
        Me.mixednumberbets.MinValue = 1
        Me.mixednumberbets.Name = "mixednumberbets"
        Me.mixednumberbets.ShowUpDown = True
        Me.mixednumberbets.Size = New System.Drawing.Size(78, 25)
        Me.mixednumberbets.TabIndex = 7
        Me.mixednumberbets.Value = 10000
        '
        'mixedratchet
        '
        '
        '
        '
        Me.mixedratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mixedratchet.Location = New System.Drawing.Point(124, 281)
        Me.mixedratchet.Name = "mixedratchet"
        Me.mixedratchet.Size = New System.Drawing.Size(377, 23)
        Me.mixedratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.mixedratchet.TabIndex = 8
        Me.mixedratchet.Text = "Use Ratchet Mode - Never Decrease Stake/Liability"
        '
        'mixedrecalc
        '
        '
        '
        '
        Me.mixedrecalc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
