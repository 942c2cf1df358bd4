Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()


        Me.layrecoverytreatlosscliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverytreatlosscliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverytreatlosscliab.Location = New System.Drawing.Point(3, 150)
        Me.layrecoverytreatlosscliab.Name = "layrecoverytreatlosscliab"
        Me.layrecoverytreatlosscliab.Size = New System.Drawing.Size(328, 44)
        Me.layrecoverytreatlosscliab.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverytreatlosscliab.TabIndex = 338
        Me.layrecoverytreatlosscliab.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchin" &
    "g)"
        Me.layrecoverytreatlosscliab.Visible = False
        '
        'layrecoverycomliab
        '
        Me.layrecoverycomliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverycomliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverycomliab.Location = New System.Drawing.Point(5, 103)
        Me.layrecoverycomliab.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverycomliab.Name = "layrecoverycomliab"
        Me.layrecoverycomliab.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverycomliab.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverycomliab.TabIndex = 7
        Me.layrecoverycomliab.Text = "Increase Stakes to Recover Commission.  Commission must be turned on to see effec" &
    "t !"
        '
        'layrecoverylinkliab
        '
        Me.layrecoverylinkliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverylinkliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverylinkliab.Location = New System.Drawing.Point(5, 54)
        Me.layrecoverylinkliab.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverylinkliab.Name = "layrecoverylinkliab"
        Me.layrecoverylinkliab.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverylinkliab.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layrecoverylinkliab.TabIndex = 6
        Me.layrecoverylinkliab.Text = "Always Link Initial Stake to Cumulative Bank"
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.ColumnCount = 2
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.layrecoverystartliab, 1, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.layrecoveryperliab, 1, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.layrecoverybetsliab, 1, 4)
        Me.TableLayoutPanel71.Controls.Add(Me.LabelX145, 0, 4)
        Me.TableLayoutPanel71.Controls.Add(Me.layrecoverycyclesliab, 1, 3)
        Me.TableLayoutPanel71.Controls.Add(Me.LabelX146, 0, 3)
        Me.TableLayoutPanel71.Controls.Add(Me.layrecoveryrecperliab, 1, 2)
        Me.TableLayoutPanel71.Controls.Add(Me.LabelX147, 0, 2)
        Me.TableLayoutPanel71.Controls.Add(Me.LabelX148, 0, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.LabelX149, 0, 1)
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(14, 17)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 5
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(344, 197)
        Me.TableLayoutPanel71.TabIndex = 32
        '
        'layrecoverystartliab
        '
        Me.layrecoverystartliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverystartliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverystartliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverystartliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverystartliab.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layrecoverystartliab.Increment = 0.01R
        Me.layrecoverystartliab.Location = New System.Drawing.Point(252, 8)
        Me.layrecoverystartliab.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverystartliab.MaxValue = 100000000R
        Me.layrecoverystartliab.MinValue = 10R
        Me.layrecoverystartliab.Name = "layrecoverystartliab"
        Me.layrecoverystartliab.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverystartliab.TabIndex = 0
        Me.layrecoverystartliab.Value = 100.0R
        '
        'layrecoveryperliab
        '
        Me.layrecoveryperliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoveryperliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoveryperliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoveryperliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoveryperliab.Increment = 0.1R
        Me.layrecoveryperliab.Location = New System.Drawing.Point(252, 47)
        Me.layrecoveryperliab.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoveryperliab.MaxValue = 100.0R
        Me.layrecoveryperliab.MinValue = 0.1R
        Me.layrecoveryperliab.Name = "layrecoveryperliab"
        Me.layrecoveryperliab.ShowUpDown = True
        Me.layrecoveryperliab.Size = New System.Drawing.Size(84, 25)
        Me.layrecoveryperliab.TabIndex = 1
        Me.layrecoveryperliab.Value = 1.0R
        '
        'layrecoverybetsliab
        '
        Me.layrecoverybetsliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverybetsliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverybetsliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverybetsliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverybetsliab.Location = New System.Drawing.Point(252, 164)
        Me.layrecoverybetsliab.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverybetsliab.MaxValue = 200
        Me.layrecoverybetsliab.MinValue = 1
        Me.layrecoverybetsliab.Name = "layrecoverybetsliab"
        Me.layrecoverybetsliab.ShowUpDown = True
        Me.layrecoverybetsliab.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverybetsliab.TabIndex = 4
        Me.layrecoverybetsliab.Value = 4
        '
        'LabelX145
        '
        Me.LabelX145.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX145.Location = New System.Drawing.Point(3, 159)
        Me.LabelX145.Name = "LabelX145"
        Me.LabelX145.Size = New System.Drawing.Size(238, 35)
        Me.LabelX145.TabIndex = 24
        Me.LabelX145.Text = "Over No. Of Bets"
        '
        'layrecoverycyclesliab
        '
        Me.layrecoverycyclesliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoverycyclesliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverycyclesliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoverycyclesliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverycyclesliab.Location = New System.Drawing.Point(252, 125)
        Me.layrecoverycyclesliab.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoverycyclesliab.MaxValue = 200
        Me.layrecoverycyclesliab.MinValue = 1
        Me.layrecoverycyclesliab.Name = "layrecoverycyclesliab"
        Me.layrecoverycyclesliab.ShowUpDown = True
        Me.layrecoverycyclesliab.Size = New System.Drawing.Size(84, 25)
        Me.layrecoverycyclesliab.TabIndex = 3
        Me.layrecoverycyclesliab.Value = 2
        '
        'LabelX146
        '
        Me.LabelX146.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX146.Location = New System.Drawing.Point(3, 120)
        Me.LabelX146.Name = "LabelX146"
        Me.LabelX146.Size = New System.Drawing.Size(238, 33)
        Me.LabelX146.TabIndex = 23
        Me.LabelX146.Text = "Cycle Reset"
        '
        'layrecoveryrecperliab
        '
        Me.layrecoveryrecperliab.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layrecoveryrecperliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoveryrecperliab.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layrecoveryrecperliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoveryrecperliab.Location = New System.Drawing.Point(252, 86)
        Me.layrecoveryrecperliab.Margin = New System.Windows.Forms.Padding(8)
        Me.layrecoveryrecperliab.MaxValue = 10000
        Me.layrecoveryrecperliab.MinValue = 0
        Me.layrecoveryrecperliab.Name = "layrecoveryrecperliab"
        Me.layrecoveryrecperliab.ShowUpDown = True
        Me.layrecoveryrecperliab.Size = New System.Drawing.Size(84, 25)
        Me.layrecoveryrecperliab.TabIndex = 2
        Me.layrecoveryrecperliab.Value = 100
        '
        'LabelX147
        '
        Me.LabelX147.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX147.Location = New System.Drawing.Point(3, 81)
        Me.LabelX147.Name = "LabelX147"
        Me.LabelX147.Size = New System.Drawing.Size(238, 33)
        Me.LabelX147.TabIndex = 22
        Me.LabelX147.Text = "Recovery Percentage"
        '
        'LabelX148
        '
        Me.LabelX148.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX148.Location = New System.Drawing.Point(3, 3)
        Me.LabelX148.Name = "LabelX148"
        Me.LabelX148.Size = New System.Drawing.Size(238, 33)
        Me.LabelX148.TabIndex = 17
        Me.LabelX148.Text = "Start Bank"
        '
        'LabelX149
        '
        Me.LabelX149.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX149.Location = New System.Drawing.Point(3, 42)
        Me.LabelX149.Name = "LabelX149"
        Me.LabelX149.Size = New System.Drawing.Size(238, 33)
        Me.LabelX149.TabIndex = 18
        Me.LabelX149.Text = "Percent % Liability"
        '
        'SuperTabItem39
        '
        Me.SuperTabItem39.AttachedControl = Me.SuperTabControlPanel39
        Me.SuperTabItem39.GlobalItem = False
        Me.SuperTabItem39.Name = "SuperTabItem39"
        Me.SuperTabItem39.Text = "Lay % Rec Liab"
        '
        'SuperTabControlPanel19
        '
        Me.SuperTabControlPanel19.Controls.Add(Me.Panel33)
        Me.SuperTabControlPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel19.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel19.Name = "SuperTabControlPanel19"
        Me.SuperTabControlPanel19.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel19.TabIndex = 0
        Me.SuperTabControlPanel19.TabItem = Me.SuperTabItem19
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.Controls.Add(Me.TableLayoutPanel49)
        Me.Panel33.Controls.Add(Me.TableLayoutPanel42)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(722, 321)
        Me.Panel33.TabIndex = 2
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.ColumnCount = 1
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.sawlin, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.sawreccheck, 0, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.sawcom, 0, 1)
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(125, 188)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 3
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(405, 126)
        Me.TableLayoutPanel49.TabIndex = 35
        '
        'sawlin
        '
        Me.sawlin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawlin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawlin.Location = New System.Drawing.Point(3, 3)
        Me.sawlin.Name = "sawlin"
        Me.sawlin.Size = New System.Drawing.Size(399, 36)
        Me.sawlin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sawlin.TabIndex = 4
        Me.sawlin.Text = "Always Link Initial Target to Cumulative Bank"
        '
        'sawreccheck
        '
        Me.sawreccheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawreccheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawreccheck.Location = New System.Drawing.Point(3, 87)
        Me.sawreccheck.Name = "sawreccheck"
        Me.sawreccheck.Size = New System.Drawing.Size(399, 36)
        Me.sawreccheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sawreccheck.TabIndex = 6
        Me.sawreccheck.Text = "Increase Stakes to Recover Target Profit on Every Bet"
        '
        'sawcom
        '
        Me.sawcom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawcom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawcom.Location = New System.Drawing.Point(3, 45)
        Me.sawcom.Name = "sawcom"
        Me.sawcom.Size = New System.Drawing.Size(399, 36)
        Me.sawcom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sawcom.TabIndex = 5
        Me.sawcom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to see" &
    " effect !"
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 2
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.sawstopperv, 1, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.sawstopperc, 0, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.sawstar, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.sawtarge, 1, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.sawstoplos, 1, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX11, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX13, 0, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX14, 0, 2)
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(125, 7)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 4
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(405, 150)
        Me.TableLayoutPanel42.TabIndex = 31
        '
        'sawstopperv
        '
        Me.sawstopperv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sawstopperv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawstopperv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sawstopperv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstopperv.Increment = 0.1R
        Me.sawstopperv.Location = New System.Drawing.Point(313, 119)
        Me.sawstopperv.Margin = New System.Windows.Forms.Padding(8)
        Me.sawstopperv.MaxValue = 1000.0R
        Me.sawstopperv.MinValue = 1.0R
        Me.sawstopperv.Name = "sawstopperv"
        Me.sawstopperv.ShowUpDown = True
        Me.sawstopperv.Size = New System.Drawing.Size(84, 25)
        Me.sawstopperv.TabIndex = 36
        Me.sawstopperv.Value = 5.0R
        '
        'sawstopperc
        '
        Me.sawstopperc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawstopperc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstopperc.Location = New System.Drawing.Point(3, 114)
        Me.sawstopperc.Name = "sawstopperc"
        Me.sawstopperc.Size = New System.Drawing.Size(299, 33)
        Me.sawstopperc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sawstopperc.TabIndex = 36
        Me.sawstopperc.Text = "Stop Loss - Percentage From Series Start"
        '
        'sawstar
        '
        Me.sawstar.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sawstar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawstar.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sawstar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sawstar.Increment = 0.01R
        Me.sawstar.Location = New System.Drawing.Point(315, 10)
        Me.sawstar.Margin = New System.Windows.Forms.Padding(10)
        Me.sawstar.MaxValue = 100000000.0R
        Me.sawstar.MinValue = 10.0R
        Me.sawstar.Name = "sawstar"
        Me.sawstar.Size = New System.Drawing.Size(80, 25)
        Me.sawstar.TabIndex = 0
        Me.sawstar.Value = 100.0R
        '
        'sawtarge
        '
        Me.sawtarge.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sawtarge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawtarge.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sawtarge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawtarge.Increment = 0.1R
        Me.sawtarge.Location = New System.Drawing.Point(313, 45)
        Me.sawtarge.Margin = New System.Windows.Forms.Padding(8)
        Me.sawtarge.MaxValue = 100.0R
        Me.sawtarge.MinValue = 0.1R
        Me.sawtarge.Name = "sawtarge"
        Me.sawtarge.ShowUpDown = True
        Me.sawtarge.Size = New System.Drawing.Size(84, 25)
        Me.sawtarge.TabIndex = 1
        Me.sawtarge.Value = 5.0R
        '
        'sawstoplos
        '
        Me.sawstoplos.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sawstoplos.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sawstoplos.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sawstoplos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstoplos.Location = New System.Drawing.Point(314, 83)
        Me.sawstoplos.Margin = New System.Windows.Forms.Padding(9)
        Me.sawstoplos.MaxValue = 200
        Me.sawstoplos.MinValue = 1
        Me.sawstoplos.Name = "sawstoplos"
        Me.sawstoplos.ShowUpDown = True
        Me.sawstoplos.Size = New System.Drawing.Size(82, 25)
        Me.sawstoplos.TabIndex = 2
        Me.sawstoplos.Value = 5
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Location = New System.Drawing.Point(3, 3)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(299, 31)
        Me.LabelX11.TabIndex = 358
        Me.LabelX11.Text = "Start Bank"
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX13.Location = New System.Drawing.Point(3, 40)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(299, 31)
        Me.LabelX13.TabIndex = 359
        Me.LabelX13.Text = "Percentage % of Bank as Target"
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Location = New System.Drawing.Point(3, 77)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(299, 31)
        Me.LabelX14.TabIndex = 360
        Me.LabelX14.Text = "Stop Loss - No. Of Losing Bets"
        '
        'SuperTabItem19
        '
        Me.SuperTabItem19.AttachedControl = Me.SuperTabControlPanel19
        Me.SuperTabItem19.GlobalItem = False
        Me.SuperTabItem19.Name = "SuperTabItem19"
        Me.SuperTabItem19.Text = "SAW"
        '
        'SuperTabControlPanel23
        '
        Me.SuperTabControlPanel23.Controls.Add(Me.Panel30)
        Me.SuperTabControlPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel23.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel23.Name = "SuperTabControlPanel23"
        Me.SuperTabControlPanel23.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel23.TabIndex = 0
        Me.SuperTabControlPanel23.TabItem = Me.SuperTabItem23
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Controls.Add(Me.TableLayoutPanel24)
        Me.Panel30.Controls.Add(Me.iplanlinklink)
        Me.Panel30.Controls.Add(Me.TableLayoutPanel23)
        Me.Panel30.Controls.Add(Me.TableLayoutPanel26)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(722, 321)
        Me.Panel30.TabIndex = 2
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 348.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX27, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label62, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label69, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label93, 0, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.iplan5a, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.iplan10a, 1, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.iplan6a, 1, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label94, 0, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.iplan7a, 1, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.Label100, 0, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.iplan8a, 1, 4)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(385, 117)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 6
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(309, 221)
        Me.TableLayoutPanel24.TabIndex = 364
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel24.SetColumnSpan(Me.LabelX27, 2)
        Me.LabelX27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(1, 1)
        Me.LabelX27.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(307, 30)
        Me.LabelX27.TabIndex = 364
        Me.LabelX27.Text = "Set the size of addition/subtraction to the stake as a percentage % of the initial" &
    " stake"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX27.WordWrap = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(1, 32)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(1, 36)
        Me.Label62.TabIndex = 340
        Me.Label62.Text = "IF Overall Strike Rate < Expected"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(1, 69)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(1, 36)
        Me.Label69.TabIndex = 340
        Me.Label69.Text = "IF Last 10 Bets Strike Rate < Expected"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(1, 106)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(1, 36)
        Me.Label93.TabIndex = 340
        Me.Label93.Text = "IF Last 20 Bets Strike Rate < Expected"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iplan5a
        '
        Me.iplan5a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan5a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan5a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan5a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan5a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan5a.Location = New System.Drawing.Point(-35, 37)
        Me.iplan5a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan5a.MaxValue = 1000
        Me.iplan5a.MinValue = -1000
        Me.iplan5a.Name = "iplan5a"
        Me.iplan5a.ShowUpDown = True
        Me.iplan5a.Size = New System.Drawing.Size(338, 25)
        Me.iplan5a.TabIndex = 8
        '
        'iplan10a
        '
        Me.iplan10a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan10a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan10a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan10a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan10a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan10a.Location = New System.Drawing.Point(-35, 185)
        Me.iplan10a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan10a.MaxValue = 1000
        Me.iplan10a.MinValue = -1000
        Me.iplan10a.Name = "iplan10a"
        Me.iplan10a.ShowUpDown = True
        Me.iplan10a.Size = New System.Drawing.Size(338, 25)
        Me.iplan10a.TabIndex = 12
        '
        'iplan6a
        '
        Me.iplan6a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan6a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan6a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan6a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan6a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan6a.Location = New System.Drawing.Point(-35, 74)
        Me.iplan6a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan6a.MaxValue = 1000
        Me.iplan6a.MinValue = -1000
        Me.iplan6a.Name = "iplan6a"
        Me.iplan6a.ShowUpDown = True
        Me.iplan6a.Size = New System.Drawing.Size(338, 25)
        Me.iplan6a.TabIndex = 9
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(1, 143)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(1, 36)
        Me.Label94.TabIndex = 340
        Me.Label94.Text = "IF Last 30 Bets Strike Rate < Expected"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iplan7a
        '
        Me.iplan7a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan7a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan7a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan7a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan7a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan7a.Location = New System.Drawing.Point(-35, 111)
        Me.iplan7a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan7a.MaxValue = 1000
        Me.iplan7a.MinValue = -1000
        Me.iplan7a.Name = "iplan7a"
        Me.iplan7a.ShowUpDown = True
        Me.iplan7a.Size = New System.Drawing.Size(338, 25)
        Me.iplan7a.TabIndex = 10
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(1, 180)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(1, 40)
        Me.Label100.TabIndex = 341
        Me.Label100.Text = "IF Last 50 Bets Strike Rate < Expected"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iplan8a
        '
        Me.iplan8a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan8a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan8a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan8a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan8a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan8a.Location = New System.Drawing.Point(-35, 148)
        Me.iplan8a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan8a.MaxValue = 1000
        Me.iplan8a.MinValue = -1000
        Me.iplan8a.Name = "iplan8a"
        Me.iplan8a.ShowUpDown = True
        Me.iplan8a.Size = New System.Drawing.Size(338, 25)
        Me.iplan8a.TabIndex = 11
        '
        'iplanlinklink
        '
        Me.iplanlinklink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplanlinklink.Location = New System.Drawing.Point(386, 7)
        Me.iplanlinklink.Name = "iplanlinklink"
        Me.iplanlinklink.Size = New System.Drawing.Size(308, 33)
        Me.iplanlinklink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.iplanlinklink.TabIndex = 13
        Me.iplanlinklink.Text = "Link Initial Stake to Cumulative Total"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.iplanstarttext, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.iplanpertext, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.iplanratetext, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX23, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX24, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX25, 0, 2)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(21, 3)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 3
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(319, 100)
        Me.TableLayoutPanel23.TabIndex = 362
        '
        'iplanstarttext
        '
        Me.iplanstarttext.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplanstarttext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplanstarttext.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplanstarttext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplanstarttext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplanstarttext.Increment = 0.01R
        Me.iplanstarttext.Location = New System.Drawing.Point(224, 5)
        Me.iplanstarttext.Margin = New System.Windows.Forms.Padding(5)
        Me.iplanstarttext.MaxValue = 100000000.0R
        Me.iplanstarttext.MinValue = 10.0R
        Me.iplanstarttext.Name = "iplanstarttext"
        Me.iplanstarttext.Size = New System.Drawing.Size(90, 25)
        Me.iplanstarttext.TabIndex = 0
        Me.iplanstarttext.Value = 100.0R
        '
        'iplanpertext
        '
        Me.iplanpertext.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplanpertext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplanpertext.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplanpertext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplanpertext.Increment = 0.1R
        Me.iplanpertext.Location = New System.Drawing.Point(224, 38)
        Me.iplanpertext.Margin = New System.Windows.Forms.Padding(5)
        Me.iplanpertext.MaxValue = 100.0R
        Me.iplanpertext.MinValue = 0.1R
        Me.iplanpertext.Name = "iplanpertext"
        Me.iplanpertext.ShowUpDown = True
        Me.iplanpertext.Size = New System.Drawing.Size(90, 25)
        Me.iplanpertext.TabIndex = 1
        Me.iplanpertext.Value = 5.0R
        '
        'iplanratetext
        '
        Me.iplanratetext.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplanratetext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplanratetext.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplanratetext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplanratetext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplanratetext.Increment = 0.5R
        Me.iplanratetext.Location = New System.Drawing.Point(224, 71)
        Me.iplanratetext.Margin = New System.Windows.Forms.Padding(5)
        Me.iplanratetext.MaxValue = 100.0R
        Me.iplanratetext.MinValue = 1.0R
        Me.iplanratetext.Name = "iplanratetext"
        Me.iplanratetext.ShowUpDown = True
        Me.iplanratetext.Size = New System.Drawing.Size(90, 25)
        Me.iplanratetext.TabIndex = 2
        Me.iplanratetext.Value = 1.0R
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX23.Location = New System.Drawing.Point(3, 3)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(213, 27)
        Me.LabelX23.TabIndex = 362
        Me.LabelX23.Text = "Start Bank"
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX24.Location = New System.Drawing.Point(3, 36)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(213, 27)
        Me.LabelX24.TabIndex = 363
        Me.LabelX24.Text = "Percent % to Bet"
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX25.Location = New System.Drawing.Point(3, 69)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(213, 28)
        Me.LabelX25.TabIndex = 364
        Me.LabelX25.Text = "Expected Strike Rate %"
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 348.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.LabelX26, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label106, 0, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.iplan9a, 1, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.iplan4a, 1, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.iplan3a, 1, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.iplan2a, 1, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label59, 0, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label57, 0, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label55, 0, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label52, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.iplan1a, 1, 1)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(21, 116)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 6
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(319, 221)
        Me.TableLayoutPanel26.TabIndex = 0
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel26.SetColumnSpan(Me.LabelX26, 2)
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.Location = New System.Drawing.Point(1, 1)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(317, 30)
        Me.LabelX26.TabIndex = 364
        Me.LabelX26.Text = "Set the size of addition/subtraction to the stake as a percentage % of the initial" &
    " stake"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX26.WordWrap = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(1, 180)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(1, 40)
        Me.Label106.TabIndex = 341
        Me.Label106.Text = "IF Last 50 Bets Strike Rate > Expected"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iplan9a
        '
        Me.iplan9a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan9a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan9a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan9a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan9a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan9a.Location = New System.Drawing.Point(-25, 185)
        Me.iplan9a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan9a.MaxValue = 1000
        Me.iplan9a.MinValue = -1000
        Me.iplan9a.Name = "iplan9a"
        Me.iplan9a.ShowUpDown = True
        Me.iplan9a.Size = New System.Drawing.Size(338, 25)
        Me.iplan9a.TabIndex = 7
        '
        'iplan4a
        '
        Me.iplan4a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan4a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan4a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan4a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan4a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan4a.Location = New System.Drawing.Point(-25, 148)
        Me.iplan4a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan4a.MaxValue = 1000
        Me.iplan4a.MinValue = -1000
        Me.iplan4a.Name = "iplan4a"
        Me.iplan4a.ShowUpDown = True
        Me.iplan4a.Size = New System.Drawing.Size(338, 25)
        Me.iplan4a.TabIndex = 6
        '
        'iplan3a
        '
        Me.iplan3a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan3a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iplan3a.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iplan3a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iplan3a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplan3a.Location = New System.Drawing.Point(-25, 111)
        Me.iplan3a.Margin = New System.Windows.Forms.Padding(5)
        Me.iplan3a.MaxValue = 1000
        Me.iplan3a.MinValue = -1000
        Me.iplan3a.Name = "iplan3a"
        Me.iplan3a.ShowUpDown = True
        Me.iplan3a.Size = New System.Drawing.Size(338, 25)
        Me.iplan3a.TabIndex = 5
        '
        'iplan2a
        '
        Me.iplan2a.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iplan2a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
