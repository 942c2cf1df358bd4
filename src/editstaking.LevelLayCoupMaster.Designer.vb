Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.mixedrecalc.Location = New System.Drawing.Point(125, 202)
        Me.mixedrecalc.Name = "mixedrecalc"
        Me.mixedrecalc.Size = New System.Drawing.Size(393, 23)
        Me.mixedrecalc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.mixedrecalc.TabIndex = 5
        Me.mixedrecalc.Text = "Re-Calculate the Stake/Liability at the start of every new day"
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.ColumnCount = 2
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.laymixodds, 1, 2)
        Me.TableLayoutPanel51.Controls.Add(Me.laymixliab, 1, 3)
        Me.TableLayoutPanel51.Controls.Add(Me.laymixfixed, 1, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.LabelX141, 0, 3)
        Me.TableLayoutPanel51.Controls.Add(Me.LabelX140, 0, 2)
        Me.TableLayoutPanel51.Controls.Add(Me.laymixstart, 1, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.LabelX12, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.LabelX38, 0, 1)
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(123, 18)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 4
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(333, 165)
        Me.TableLayoutPanel51.TabIndex = 335
        '
        'laymixodds
        '
        Me.laymixodds.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laymixodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laymixodds.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laymixodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymixodds.Increment = 0.01R
        Me.laymixodds.Location = New System.Drawing.Point(243, 92)
        Me.laymixodds.Margin = New System.Windows.Forms.Padding(10)
        Me.laymixodds.MaxValue = 1000R
        Me.laymixodds.MinValue = 0.01R
        Me.laymixodds.Name = "laymixodds"
        Me.laymixodds.ShowUpDown = True
        Me.laymixodds.Size = New System.Drawing.Size(80, 25)
        Me.laymixodds.TabIndex = 2
        Me.laymixodds.Value = 11.0R
        '
        'laymixliab
        '
        Me.laymixliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laymixliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laymixliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laymixliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymixliab.Increment = 0.01R
        Me.laymixliab.Location = New System.Drawing.Point(243, 133)
        Me.laymixliab.Margin = New System.Windows.Forms.Padding(10)
        Me.laymixliab.MaxValue = 100000R
        Me.laymixliab.MinValue = 0.1R
        Me.laymixliab.Name = "laymixliab"
        Me.laymixliab.ShowUpDown = True
        Me.laymixliab.Size = New System.Drawing.Size(80, 25)
        Me.laymixliab.TabIndex = 3
        Me.laymixliab.Value = 20.0R
        '
        'laymixfixed
        '
        Me.laymixfixed.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laymixfixed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laymixfixed.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laymixfixed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymixfixed.Increment = 0.01R
        Me.laymixfixed.Location = New System.Drawing.Point(243, 51)
        Me.laymixfixed.Margin = New System.Windows.Forms.Padding(10)
        Me.laymixfixed.MaxValue = 10000R
        Me.laymixfixed.MinValue = 0.1R
        Me.laymixfixed.Name = "laymixfixed"
        Me.laymixfixed.ShowUpDown = True
        Me.laymixfixed.Size = New System.Drawing.Size(80, 25)
        Me.laymixfixed.TabIndex = 1
        Me.laymixfixed.Value = 2.0R
        '
        'LabelX141
        '
        Me.LabelX141.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX141.Location = New System.Drawing.Point(3, 126)
        Me.LabelX141.Name = "LabelX141"
        Me.LabelX141.Size = New System.Drawing.Size(227, 36)
        Me.LabelX141.TabIndex = 342
        Me.LabelX141.Text = "Fixed Liability % if Odds < Cut Off"
        '
        'LabelX140
        '
        Me.LabelX140.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX140.Location = New System.Drawing.Point(3, 85)
        Me.LabelX140.Name = "LabelX140"
        Me.LabelX140.Size = New System.Drawing.Size(227, 35)
        Me.LabelX140.TabIndex = 342
        Me.LabelX140.Text = "Odds Cut Off"
        '
        'laymixstart
        '
        Me.laymixstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laymixstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laymixstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laymixstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymixstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laymixstart.Increment = 0.01R
        Me.laymixstart.Location = New System.Drawing.Point(243, 10)
        Me.laymixstart.Margin = New System.Windows.Forms.Padding(10)
        Me.laymixstart.MaxValue = 100000000R
        Me.laymixstart.MinValue = 10.0R
        Me.laymixstart.Name = "laymixstart"
        Me.laymixstart.Size = New System.Drawing.Size(80, 25)
        Me.laymixstart.TabIndex = 0
        Me.laymixstart.Value = 100.0R
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX12.Location = New System.Drawing.Point(3, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(227, 35)
        Me.LabelX12.TabIndex = 331
        Me.LabelX12.Text = "Start Bank"
        '
        'LabelX38
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX38.Location = New System.Drawing.Point(3, 44)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(227, 35)
        Me.LabelX38.TabIndex = 329
        Me.LabelX38.Text = "Fixed Stake % if Odds > Cut Off"
        '
        'reversemix
        '
        Me.reversemix.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.reversemix.Location = New System.Drawing.Point(472, 111)
        Me.reversemix.Name = "reversemix"
        Me.reversemix.Size = New System.Drawing.Size(180, 23)
        Me.reversemix.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.reversemix.TabIndex = 4
        Me.reversemix.Text = "Use Reverse Mixed"
        '
        'SuperTabItem28
        '
        Me.SuperTabItem28.AttachedControl = Me.SuperTabControlPanel27
        Me.SuperTabItem28.GlobalItem = False
        Me.SuperTabItem28.Name = "SuperTabItem28"
        Me.SuperTabItem28.Text = "Mixed Lay"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Panel3)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.layliabusenobets)
        Me.Panel3.Controls.Add(Me.layliabnobets)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.layliabratchet)
        Me.Panel3.Controls.Add(Me.layliabrecalc)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(722, 321)
        Me.Panel3.TabIndex = 4
        '
        'layliabusenobets
        '
        Me.layliabusenobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layliabusenobets.Location = New System.Drawing.Point(182, 220)
        Me.layliabusenobets.Name = "layliabusenobets"
        Me.layliabusenobets.Size = New System.Drawing.Size(319, 23)
        Me.layliabusenobets.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layliabusenobets.TabIndex = 4
        Me.layliabusenobets.Text = "Re-Calculate Liability after x Amount of Bets"
        '
        'layliabnobets
        '
        Me.layliabnobets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layliabnobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layliabnobets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layliabnobets.Location = New System.Drawing.Point(514, 218)
        Me.layliabnobets.Margin = New System.Windows.Forms.Padding(10)
        Me.layliabnobets.MaxValue = 1000000
        Me.layliabnobets.MinValue = 1
        Me.layliabnobets.Name = "layliabnobets"
        Me.layliabnobets.ShowUpDown = True
        Me.layliabnobets.Size = New System.Drawing.Size(78, 25)
        Me.layliabnobets.TabIndex = 5
        Me.layliabnobets.Value = 10000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.layperliabstart, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.layperliabper, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX5, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(183, 75)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel1.TabIndex = 335
        '
        'layperliabstart
        '
        Me.layperliabstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layperliabstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layperliabstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layperliabstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperliabstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layperliabstart.Increment = 0.01R
        Me.layperliabstart.Location = New System.Drawing.Point(183, 10)
        Me.layperliabstart.Margin = New System.Windows.Forms.Padding(10)
        Me.layperliabstart.MaxValue = 100000000R
        Me.layperliabstart.MinValue = 10.0R
        Me.layperliabstart.Name = "layperliabstart"
        Me.layperliabstart.Size = New System.Drawing.Size(80, 25)
        Me.layperliabstart.TabIndex = 0
        Me.layperliabstart.Value = 100.0R
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.Location = New System.Drawing.Point(3, 3)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(167, 37)
        Me.LabelX4.TabIndex = 331
        Me.LabelX4.Text = "Start Bank"
        '
        'layperliabper
        '
        Me.layperliabper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layperliabper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layperliabper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layperliabper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperliabper.Increment = 0.01R
        Me.layperliabper.Location = New System.Drawing.Point(183, 53)
        Me.layperliabper.Margin = New System.Windows.Forms.Padding(10)
        Me.layperliabper.MaxValue = 1000R
        Me.layperliabper.MinValue = 0.01R
        Me.layperliabper.Name = "layperliabper"
        Me.layperliabper.ShowUpDown = True
        Me.layperliabper.Size = New System.Drawing.Size(80, 25)
        Me.layperliabper.TabIndex = 1
        Me.layperliabper.Value = 1.0R
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX5.Location = New System.Drawing.Point(3, 46)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(167, 37)
        Me.LabelX5.TabIndex = 329
        Me.LabelX5.Text = "Percent % Liability"
        '
        'layliabratchet
        '
        Me.layliabratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layliabratchet.Location = New System.Drawing.Point(182, 261)
        Me.layliabratchet.Name = "layliabratchet"
        Me.layliabratchet.Size = New System.Drawing.Size(341, 23)
        Me.layliabratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layliabratchet.TabIndex = 6
        Me.layliabratchet.Text = "Use Ratchet Mode - Never Decrease Liability"
        '
        'layliabrecalc
        '
        Me.layliabrecalc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layliabrecalc.Location = New System.Drawing.Point(183, 182)
        Me.layliabrecalc.Name = "layliabrecalc"
        Me.layliabrecalc.Size = New System.Drawing.Size(393, 23)
        Me.layliabrecalc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layliabrecalc.TabIndex = 3
        Me.layliabrecalc.Text = "Re-Calculate the Liability at the start of every new day"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Liability Lay"
        '
        'SuperTabControlPanel26
        '
        Me.SuperTabControlPanel26.Controls.Add(Me.Panel2)
        Me.SuperTabControlPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel26.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel26.Name = "SuperTabControlPanel26"
        Me.SuperTabControlPanel26.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel26.TabIndex = 0
        Me.SuperTabControlPanel26.TabItem = Me.SuperTabItem27
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.laylevelusenobets)
        Me.Panel2.Controls.Add(Me.laylevelnobets)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel50)
        Me.Panel2.Controls.Add(Me.laylevelratchet)
        Me.Panel2.Controls.Add(Me.laylevelrecalc)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(722, 321)
        Me.Panel2.TabIndex = 3
        '
        'laylevelusenobets
        '
        Me.laylevelusenobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelusenobets.Location = New System.Drawing.Point(182, 220)
        Me.laylevelusenobets.Name = "laylevelusenobets"
        Me.laylevelusenobets.Size = New System.Drawing.Size(285, 23)
        Me.laylevelusenobets.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.laylevelusenobets.TabIndex = 3
        Me.laylevelusenobets.Text = "Re-Calculate after x Amount of Bets"
        '
        'laylevelnobets
        '
        Me.laylevelnobets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laylevelnobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelnobets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laylevelnobets.Location = New System.Drawing.Point(480, 220)
        Me.laylevelnobets.Margin = New System.Windows.Forms.Padding(10)
        Me.laylevelnobets.MaxValue = 1000000
        Me.laylevelnobets.MinValue = 1
        Me.laylevelnobets.Name = "laylevelnobets"
        Me.laylevelnobets.ShowUpDown = True
        Me.laylevelnobets.Size = New System.Drawing.Size(78, 25)
        Me.laylevelnobets.TabIndex = 4
        Me.laylevelnobets.Value = 10000
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.ColumnCount = 2
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel50.Controls.Add(Me.laylevelstart, 1, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.LabelX35, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.laylevelper, 1, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.LabelX37, 0, 1)
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(183, 75)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 2
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel50.TabIndex = 335
        '
        'laylevelstart
        '
        Me.laylevelstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laylevelstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laylevelstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylevelstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laylevelstart.Increment = 0.01R
        Me.laylevelstart.Location = New System.Drawing.Point(183, 10)
        Me.laylevelstart.Margin = New System.Windows.Forms.Padding(10)
        Me.laylevelstart.MaxValue = 100000000R
        Me.laylevelstart.MinValue = 10.0R
        Me.laylevelstart.Name = "laylevelstart"
        Me.laylevelstart.Size = New System.Drawing.Size(80, 25)
        Me.laylevelstart.TabIndex = 0
        Me.laylevelstart.Value = 100.0R
        '
        'LabelX35
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX35.Location = New System.Drawing.Point(3, 3)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(167, 37)
        Me.LabelX35.TabIndex = 331
        Me.LabelX35.Text = "Start Bank"
        '
        'laylevelper
        '
        Me.laylevelper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laylevelper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laylevelper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylevelper.Increment = 0.01R
        Me.laylevelper.Location = New System.Drawing.Point(183, 53)
        Me.laylevelper.Margin = New System.Windows.Forms.Padding(10)
        Me.laylevelper.MaxValue = 1000R
        Me.laylevelper.MinValue = 0.01R
        Me.laylevelper.Name = "laylevelper"
        Me.laylevelper.ShowUpDown = True
        Me.laylevelper.Size = New System.Drawing.Size(80, 25)
        Me.laylevelper.TabIndex = 1
        Me.laylevelper.Value = 1.0R
        '
        'LabelX37
        '
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX37.Location = New System.Drawing.Point(3, 46)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(167, 37)
        Me.LabelX37.TabIndex = 329
        Me.LabelX37.Text = "Percent % To Bet"
        '
        'laylevelratchet
        '
        Me.laylevelratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelratchet.Location = New System.Drawing.Point(182, 261)
        Me.laylevelratchet.Name = "laylevelratchet"
        Me.laylevelratchet.Size = New System.Drawing.Size(341, 23)
        Me.laylevelratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.laylevelratchet.TabIndex = 5
        Me.laylevelratchet.Text = "Use Ratchet Mode - Never Decrease Stakes"
        '
        'laylevelrecalc
        '
        Me.laylevelrecalc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laylevelrecalc.Location = New System.Drawing.Point(183, 182)
        Me.laylevelrecalc.Name = "laylevelrecalc"
        Me.laylevelrecalc.Size = New System.Drawing.Size(393, 23)
        Me.laylevelrecalc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.laylevelrecalc.TabIndex = 2
        Me.laylevelrecalc.Text = "Re-Calculate the stake at the start of every new day"
        '
        'SuperTabItem27
        '
        Me.SuperTabItem27.AttachedControl = Me.SuperTabControlPanel26
        Me.SuperTabItem27.GlobalItem = False
        Me.SuperTabItem27.Name = "SuperTabItem27"
        Me.SuperTabItem27.Text = "Level Lay"
        '
        'SuperTabControlPanel21
        '
        Me.SuperTabControlPanel21.Controls.Add(Me.Panel28)
        Me.SuperTabControlPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel21.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel21.Name = "SuperTabControlPanel21"
        Me.SuperTabControlPanel21.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel21.TabIndex = 0
        Me.SuperTabControlPanel21.TabItem = Me.SuperTabItem21
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.Controls.Add(Me.Panel1)
        Me.Panel28.Controls.Add(Me.TableLayoutPanel44)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(0, 0)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(722, 321)
        Me.Panel28.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel22)
        Me.Panel1.Location = New System.Drawing.Point(197, 236)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(365, 80)
        Me.Panel1.TabIndex = 35
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.usecoupmin2, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.usecoupmin3, 0, 1)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(365, 80)
        Me.TableLayoutPanel22.TabIndex = 34
        '
        'usecoupmin2
        '
        Me.usecoupmin2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usecoupmin2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.usecoupmin2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usecoupmin2.Location = New System.Drawing.Point(8, 8)
        Me.usecoupmin2.Margin = New System.Windows.Forms.Padding(8)
        Me.usecoupmin2.Name = "usecoupmin2"
        Me.usecoupmin2.Size = New System.Drawing.Size(349, 24)
        Me.usecoupmin2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.usecoupmin2.TabIndex = 6
        Me.usecoupmin2.Text = "Minimum Stake Equals Initial Coup Series Stake"
        '
        'usecoupmin3
        '
        Me.usecoupmin3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usecoupmin3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.usecoupmin3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usecoupmin3.Location = New System.Drawing.Point(8, 48)
        Me.usecoupmin3.Margin = New System.Windows.Forms.Padding(8)
        Me.usecoupmin3.Name = "usecoupmin3"
        Me.usecoupmin3.Size = New System.Drawing.Size(349, 24)
        Me.usecoupmin3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.usecoupmin3.TabIndex = 7
        Me.usecoupmin3.Text = "Minimum Stake Equals Coup Target"
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 2
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.coupstart, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.ccoupstoplossvalue, 1, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.coupdiv, 1, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.coupno, 1, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.coupper, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.ccoupstoploss, 0, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.LabelX17, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.LabelX18, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.LabelX19, 0, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.LabelX20, 0, 3)
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(164, 30)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 5
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(398, 190)
        Me.TableLayoutPanel44.TabIndex = 31
        '
        'coupstart
        '
        Me.coupstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.coupstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.coupstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.coupstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.coupstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coupstart.Increment = 0.01R
        Me.coupstart.Location = New System.Drawing.Point(306, 8)
        Me.coupstart.Margin = New System.Windows.Forms.Padding(8)
        Me.coupstart.MaxValue = 100000000R
        Me.coupstart.MinValue = 10.0R
        Me.coupstart.Name = "coupstart"
        Me.coupstart.Size = New System.Drawing.Size(84, 25)
        Me.coupstart.TabIndex = 0
        Me.coupstart.Value = 100.0R
        '
        'ccoupstoplossvalue
        '
        Me.ccoupstoplossvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ccoupstoplossvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ccoupstoplossvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ccoupstoplossvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccoupstoplossvalue.Increment = 0.1R
        Me.ccoupstoplossvalue.Location = New System.Drawing.Point(306, 160)
        Me.ccoupstoplossvalue.Margin = New System.Windows.Forms.Padding(8)
        Me.ccoupstoplossvalue.MaxValue = 100.0R
        Me.ccoupstoplossvalue.MinValue = 0.1R
        Me.ccoupstoplossvalue.Name = "ccoupstoplossvalue"
        Me.ccoupstoplossvalue.ShowUpDown = True
        Me.ccoupstoplossvalue.Size = New System.Drawing.Size(84, 25)
        Me.ccoupstoplossvalue.TabIndex = 5
        Me.ccoupstoplossvalue.Value = 5.0R
        '
        'coupdiv
        '
        Me.coupdiv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.coupdiv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.coupdiv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.coupdiv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.coupdiv.Increment = 0.1R
        Me.coupdiv.Location = New System.Drawing.Point(306, 122)
        Me.coupdiv.Margin = New System.Windows.Forms.Padding(8)
        Me.coupdiv.MaxValue = 100.0R
        Me.coupdiv.MinValue = 0.1R
        Me.coupdiv.Name = "coupdiv"
        Me.coupdiv.ShowUpDown = True
        Me.coupdiv.Size = New System.Drawing.Size(84, 25)
        Me.coupdiv.TabIndex = 3
        Me.coupdiv.Value = 5.0R
        '
        'coupno
        '
        Me.coupno.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.coupno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.coupno.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.coupno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.coupno.Location = New System.Drawing.Point(306, 84)
        Me.coupno.Margin = New System.Windows.Forms.Padding(8)
        Me.coupno.MaxValue = 200
        Me.coupno.MinValue = 1
        Me.coupno.Name = "coupno"
        Me.coupno.ShowUpDown = True
        Me.coupno.Size = New System.Drawing.Size(84, 25)
        Me.coupno.TabIndex = 2
        Me.coupno.Value = 2
        '
        'coupper
        '
        Me.coupper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.coupper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.coupper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.coupper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.coupper.Increment = 0.1R
        Me.coupper.Location = New System.Drawing.Point(306, 46)
        Me.coupper.Margin = New System.Windows.Forms.Padding(8)
        Me.coupper.MaxValue = 100.0R
        Me.coupper.MinValue = 0.1R
        Me.coupper.Name = "coupper"
        Me.coupper.ShowUpDown = True
        Me.coupper.Size = New System.Drawing.Size(84, 25)
        Me.coupper.TabIndex = 1
        Me.coupper.Value = 5.0R
        '
        'ccoupstoploss
        '
        Me.ccoupstoploss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ccoupstoploss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccoupstoploss.Location = New System.Drawing.Point(3, 155)
        Me.ccoupstoploss.Name = "ccoupstoploss"
        Me.ccoupstoploss.Size = New System.Drawing.Size(292, 32)
        Me.ccoupstoploss.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ccoupstoploss.TabIndex = 4
        Me.ccoupstoploss.Text = "Stop Loss as a % of Cumulative Total"
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Location = New System.Drawing.Point(3, 3)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(292, 32)
        Me.LabelX17.TabIndex = 362
        Me.LabelX17.Text = "Start Bank"
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Location = New System.Drawing.Point(3, 41)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(292, 32)
        Me.LabelX18.TabIndex = 363
        Me.LabelX18.Text = "Percentage % of Bank as Target"
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Location = New System.Drawing.Point(3, 79)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(292, 32)
        Me.LabelX19.TabIndex = 364
        Me.LabelX19.Text = "Number of Coups Per Day"
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Location = New System.Drawing.Point(3, 117)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(292, 32)
        Me.LabelX20.TabIndex = 365
        Me.LabelX20.Text = "Divisor"
        '
        'SuperTabItem21
        '
        Me.SuperTabItem21.AttachedControl = Me.SuperTabControlPanel21
        Me.SuperTabItem21.GlobalItem = False
        Me.SuperTabItem21.Name = "SuperTabItem21"
        Me.SuperTabItem21.Text = "Coup Master"
        '
        'SuperTabControlPanel20
        '
        Me.SuperTabControlPanel20.Controls.Add(Me.Panel32)
        Me.SuperTabControlPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel20.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel20.Name = "SuperTabControlPanel20"
        Me.SuperTabControlPanel20.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel20.TabIndex = 0
        Me.SuperTabControlPanel20.TabItem = Me.SuperTabItem20
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Controls.Add(Me.TableLayoutPanel21)
        Me.Panel32.Controls.Add(Me.TableLayoutPanel43)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(722, 321)
        Me.Panel32.TabIndex = 2
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 1
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.rolll, 0, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(182, 170)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(282, 41)
        Me.TableLayoutPanel21.TabIndex = 34
        '
        'rolll
        '
        Me.rolll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rolll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rolll.Location = New System.Drawing.Point(3, 3)
        Me.rolll.Name = "rolll"
        Me.rolll.Size = New System.Drawing.Size(276, 35)
        Me.rolll.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.rolll.TabIndex = 2
        Me.rolll.Text = "Link Initial Stake to Cumulative Total "
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 2
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.rollb, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.rollp, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.LabelX15, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.LabelX16, 0, 1)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(182, 69)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 2
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(282, 80)
        Me.TableLayoutPanel43.TabIndex = 31
        '
        'rollb
        '
        Me.rollb.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rollb.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rollb.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rollb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rollb.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rollb.Increment = 0.01R
        Me.rollb.Location = New System.Drawing.Point(190, 8)
        Me.rollb.Margin = New System.Windows.Forms.Padding(8)
        Me.rollb.MaxValue = 100000000R
        Me.rollb.MinValue = 10.0R
        Me.rollb.Name = "rollb"
        Me.rollb.Size = New System.Drawing.Size(84, 25)
        Me.rollb.TabIndex = 0
        Me.rollb.Value = 100.0R
        '
        'rollp
        '
        Me.rollp.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rollp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rollp.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rollp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rollp.Increment = 0.1R
        Me.rollp.Location = New System.Drawing.Point(190, 48)
        Me.rollp.Margin = New System.Windows.Forms.Padding(8)
        Me.rollp.MaxValue = 100.0R
        Me.rollp.MinValue = 0.1R
        Me.rollp.Name = "rollp"
        Me.rollp.ShowUpDown = True
        Me.rollp.Size = New System.Drawing.Size(84, 25)
        Me.rollp.TabIndex = 1
        Me.rollp.Value = 5.0R
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Location = New System.Drawing.Point(3, 3)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(176, 34)
        Me.LabelX15.TabIndex = 359
        Me.LabelX15.Text = "Start Bank"
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Location = New System.Drawing.Point(3, 43)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(176, 34)
        Me.LabelX16.TabIndex = 360
        Me.LabelX16.Text = "Percent % to Bet"
        '
        'SuperTabItem20
        '
        Me.SuperTabItem20.AttachedControl = Me.SuperTabControlPanel20
        Me.SuperTabItem20.GlobalItem = False
        Me.SuperTabItem20.Name = "SuperTabItem20"
        Me.SuperTabItem20.Text = "Rolling Doubles"
        '
        'SuperTabControlPanel18
        '
        Me.SuperTabControlPanel18.Controls.Add(Me.Panel27)
        Me.SuperTabControlPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel18.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel18.Name = "SuperTabControlPanel18"
        Me.SuperTabControlPanel18.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel18.TabIndex = 0
        Me.SuperTabControlPanel18.TabItem = Me.SuperTabItem18
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.Controls.Add(Me.TableLayoutPanel48)
        Me.Panel27.Controls.Add(Me.TableLayoutPanel41)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(0, 0)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(722, 321)
        Me.Panel27.TabIndex = 2
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.ColumnCount = 1
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.rec3dynamic, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.rec3com, 0, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.rec3stake, 0, 0)
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(112, 213)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 3
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(409, 121)
        Me.TableLayoutPanel48.TabIndex = 44
        '
        'rec3dynamic
        '
        Me.rec3dynamic.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3dynamic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3dynamic.Location = New System.Drawing.Point(3, 43)
        Me.rec3dynamic.Name = "rec3dynamic"
        Me.rec3dynamic.Size = New System.Drawing.Size(403, 34)
        Me.rec3dynamic.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.rec3dynamic.TabIndex = 6
        Me.rec3dynamic.Text = "Always Link Initial Stake to Cumulative Bank"
        '
        'rec3com
        '
        Me.rec3com.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3com.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3com.Location = New System.Drawing.Point(3, 83)
        Me.rec3com.Name = "rec3com"
        Me.rec3com.Size = New System.Drawing.Size(403, 35)
        Me.rec3com.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.rec3com.TabIndex = 7
        Me.rec3com.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to se" & _
            "e effect !"
        '
        'rec3stake
        '
        Me.rec3stake.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3stake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3stake.Location = New System.Drawing.Point(3, 3)
        Me.rec3stake.Name = "rec3stake"
        Me.rec3stake.Size = New System.Drawing.Size(403, 34)
        Me.rec3stake.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.rec3stake.TabIndex = 5
        Me.rec3stake.Text = "Recover Initial Stake For Every Bet"
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.ColumnCount = 2
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.rec3startbank, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.rec3percent, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.rec3bets, 1, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX111, 0, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.rec3recover, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.rec3cycles, 1, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX112, 0, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX113, 0, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX115, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX114, 0, 1)
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(112, 19)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 5
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
    End Sub

End Class
