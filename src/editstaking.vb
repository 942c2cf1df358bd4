Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.goffrecover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffrecover.Location = New System.Drawing.Point(286, 52)
        Me.goffrecover.Margin = New System.Windows.Forms.Padding(10)
        Me.goffrecover.MaxValue = 100
        Me.goffrecover.MinValue = 1
        Me.goffrecover.Name = "goffrecover"
        Me.goffrecover.ShowUpDown = True
        Me.goffrecover.Size = New System.Drawing.Size(80, 25)
        Me.goffrecover.TabIndex = 4
        Me.goffrecover.Value = 100
        '
        'LabelX138
        '
        Me.LabelX138.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX138.Location = New System.Drawing.Point(3, 45)
        Me.LabelX138.Name = "LabelX138"
        Me.LabelX138.Size = New System.Drawing.Size(270, 36)
        Me.LabelX138.TabIndex = 342
        Me.LabelX138.Text = "Recover Split Loss of x Amount of Bets"
        '
        'gofflarge
        '
        Me.gofflarge.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.gofflarge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gofflarge.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.gofflarge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gofflarge.Increment = 0.01R
        Me.gofflarge.Location = New System.Drawing.Point(286, 10)
        Me.gofflarge.Margin = New System.Windows.Forms.Padding(10)
        Me.gofflarge.MaxValue = 100000.0R
        Me.gofflarge.MinValue = 0.01R
        Me.gofflarge.Name = "gofflarge"
        Me.gofflarge.ShowUpDown = True
        Me.gofflarge.Size = New System.Drawing.Size(80, 25)
        Me.gofflarge.TabIndex = 3
        Me.gofflarge.Value = 1.0R
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.ColumnCount = 2
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel60.Controls.Add(Me.goffstart, 1, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.LabelX123, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.goffpercent, 1, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.LabelX124, 0, 1)
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(185, 36)
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        Me.TableLayoutPanel60.RowCount = 2
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel60.TabIndex = 335
        '
        'goffstart
        '
        Me.goffstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.goffstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.goffstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.goffstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.goffstart.Increment = 0.01R
        Me.goffstart.Location = New System.Drawing.Point(183, 10)
        Me.goffstart.Margin = New System.Windows.Forms.Padding(10)
        Me.goffstart.MaxValue = 100000000.0R
        Me.goffstart.MinValue = 10.0R
        Me.goffstart.Name = "goffstart"
        Me.goffstart.Size = New System.Drawing.Size(80, 25)
        Me.goffstart.TabIndex = 0
        Me.goffstart.Value = 100.0R
        '
        'LabelX123
        '
        Me.LabelX123.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX123.Location = New System.Drawing.Point(3, 3)
        Me.LabelX123.Name = "LabelX123"
        Me.LabelX123.Size = New System.Drawing.Size(167, 37)
        Me.LabelX123.TabIndex = 331
        Me.LabelX123.Text = "Start Bank"
        '
        'goffpercent
        '
        Me.goffpercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.goffpercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.goffpercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.goffpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffpercent.Increment = 0.01R
        Me.goffpercent.Location = New System.Drawing.Point(183, 53)
        Me.goffpercent.Margin = New System.Windows.Forms.Padding(10)
        Me.goffpercent.MaxValue = 1000.0R
        Me.goffpercent.MinValue = 0.01R
        Me.goffpercent.Name = "goffpercent"
        Me.goffpercent.ShowUpDown = True
        Me.goffpercent.Size = New System.Drawing.Size(80, 25)
        Me.goffpercent.TabIndex = 1
        Me.goffpercent.Value = 1.0R
        '
        'LabelX124
        '
        Me.LabelX124.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX124.Location = New System.Drawing.Point(3, 46)
        Me.LabelX124.Name = "LabelX124"
        Me.LabelX124.Size = New System.Drawing.Size(167, 37)
        Me.LabelX124.TabIndex = 329
        Me.LabelX124.Text = "Percent % To Bet"
        '
        'goffcom
        '
        Me.goffcom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.goffcom.Location = New System.Drawing.Point(183, 272)
        Me.goffcom.Name = "goffcom"
        Me.goffcom.Size = New System.Drawing.Size(341, 23)
        Me.goffcom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.goffcom.TabIndex = 5
        Me.goffcom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to see" &
    " effect !"
        '
        'goffswitch
        '
        Me.goffswitch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.goffswitch.Location = New System.Drawing.Point(185, 138)
        Me.goffswitch.Name = "goffswitch"
        Me.goffswitch.Size = New System.Drawing.Size(273, 23)
        Me.goffswitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.goffswitch.TabIndex = 2
        Me.goffswitch.Text = "Split Loss if Loss Limit Reached"
        '
        'SuperTabItem37
        '
        Me.SuperTabItem37.AttachedControl = Me.SuperTabControlPanel37
        Me.SuperTabItem37.GlobalItem = False
        Me.SuperTabItem37.Name = "SuperTabItem37"
        Me.SuperTabItem37.Text = "Goff Lay"
        '
        'SuperTabControlPanel36
        '
        Me.SuperTabControlPanel36.Controls.Add(Me.Panel37)
        Me.SuperTabControlPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel36.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel36.Name = "SuperTabControlPanel36"
        Me.SuperTabControlPanel36.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel36.TabIndex = 0
        Me.SuperTabControlPanel36.TabItem = Me.SuperTabItem36
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.White
        Me.Panel37.Controls.Add(Me.LabelX143)
        Me.Panel37.Controls.Add(Me.TableLayoutPanel67)
        Me.Panel37.Controls.Add(Me.TableLayoutPanel59)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(722, 321)
        Me.Panel37.TabIndex = 4
        '
        'LabelX143
        '
        Me.LabelX143.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX143.Location = New System.Drawing.Point(156, 132)
        Me.LabelX143.Name = "LabelX143"
        Me.LabelX143.Size = New System.Drawing.Size(391, 39)
        Me.LabelX143.TabIndex = 347
        Me.LabelX143.Text = "The settings below increase or decrease the series by your chosen percentage base" &
    "d on your initial stake."
        Me.LabelX143.WordWrap = True
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.ColumnCount = 2
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.LabelX136, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.layupdownlose, 1, 1)
        Me.TableLayoutPanel67.Controls.Add(Me.LabelX142, 0, 1)
        Me.TableLayoutPanel67.Controls.Add(Me.layupdownwin, 1, 0)
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(207, 184)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 2
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel67.TabIndex = 346
        '
        'LabelX136
        '
        Me.LabelX136.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX136.Location = New System.Drawing.Point(3, 3)
        Me.LabelX136.Name = "LabelX136"
        Me.LabelX136.Size = New System.Drawing.Size(167, 37)
        Me.LabelX136.TabIndex = 331
        Me.LabelX136.Text = "If Bet Wins"
        '
        'layupdownlose
        '
        Me.layupdownlose.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layupdownlose.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layupdownlose.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layupdownlose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownlose.Increment = 0.1R
        Me.layupdownlose.Location = New System.Drawing.Point(183, 53)
        Me.layupdownlose.Margin = New System.Windows.Forms.Padding(10)
        Me.layupdownlose.MaxValue = 1000.0R
        Me.layupdownlose.MinValue = -1000.0R
        Me.layupdownlose.Name = "layupdownlose"
        Me.layupdownlose.ShowUpDown = True
        Me.layupdownlose.Size = New System.Drawing.Size(80, 25)
        Me.layupdownlose.TabIndex = 3
        Me.layupdownlose.Value = 100.0R
        '
        'LabelX142
        '
        Me.LabelX142.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX142.Location = New System.Drawing.Point(3, 46)
        Me.LabelX142.Name = "LabelX142"
        Me.LabelX142.Size = New System.Drawing.Size(167, 37)
        Me.LabelX142.TabIndex = 329
        Me.LabelX142.Text = "If Bet loses"
        '
        'layupdownwin
        '
        Me.layupdownwin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layupdownwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layupdownwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layupdownwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownwin.Increment = 0.1R
        Me.layupdownwin.Location = New System.Drawing.Point(183, 10)
        Me.layupdownwin.Margin = New System.Windows.Forms.Padding(10)
        Me.layupdownwin.MaxValue = 1000.0R
        Me.layupdownwin.MinValue = -1000.0R
        Me.layupdownwin.Name = "layupdownwin"
        Me.layupdownwin.ShowUpDown = True
        Me.layupdownwin.Size = New System.Drawing.Size(80, 25)
        Me.layupdownwin.TabIndex = 2
        Me.layupdownwin.Value = -20.0R
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.ColumnCount = 2
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel59.Controls.Add(Me.layupdownstart, 1, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.LabelX121, 0, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.layupdownper, 1, 1)
        Me.TableLayoutPanel59.Controls.Add(Me.LabelX122, 0, 1)
        Me.TableLayoutPanel59.Location = New System.Drawing.Point(207, 22)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        Me.TableLayoutPanel59.RowCount = 2
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel59.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel59.TabIndex = 335
        '
        'layupdownstart
        '
        Me.layupdownstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layupdownstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layupdownstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layupdownstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layupdownstart.Increment = 0.01R
        Me.layupdownstart.Location = New System.Drawing.Point(183, 10)
        Me.layupdownstart.Margin = New System.Windows.Forms.Padding(10)
        Me.layupdownstart.MaxValue = 100000000.0R
        Me.layupdownstart.MinValue = 10.0R
        Me.layupdownstart.Name = "layupdownstart"
        Me.layupdownstart.Size = New System.Drawing.Size(80, 25)
        Me.layupdownstart.TabIndex = 0
        Me.layupdownstart.Value = 100.0R
        '
        'LabelX121
        '
        Me.LabelX121.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX121.Location = New System.Drawing.Point(3, 3)
        Me.LabelX121.Name = "LabelX121"
        Me.LabelX121.Size = New System.Drawing.Size(167, 37)
        Me.LabelX121.TabIndex = 331
        Me.LabelX121.Text = "Start Bank"
        '
        'layupdownper
        '
        Me.layupdownper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layupdownper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layupdownper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layupdownper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownper.Increment = 0.01R
        Me.layupdownper.Location = New System.Drawing.Point(183, 53)
        Me.layupdownper.Margin = New System.Windows.Forms.Padding(10)
        Me.layupdownper.MaxValue = 1000.0R
        Me.layupdownper.MinValue = 0.1R
        Me.layupdownper.Name = "layupdownper"
        Me.layupdownper.ShowUpDown = True
        Me.layupdownper.Size = New System.Drawing.Size(80, 25)
        Me.layupdownper.TabIndex = 1
        Me.layupdownper.Value = 1.0R
        '
        'LabelX122
        '
        Me.LabelX122.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX122.Location = New System.Drawing.Point(3, 46)
        Me.LabelX122.Name = "LabelX122"
        Me.LabelX122.Size = New System.Drawing.Size(167, 37)
        Me.LabelX122.TabIndex = 329
        Me.LabelX122.Text = "Percent % To Bet"
        '
        'SuperTabItem36
        '
        Me.SuperTabItem36.AttachedControl = Me.SuperTabControlPanel36
        Me.SuperTabItem36.GlobalItem = False
        Me.SuperTabItem36.Name = "SuperTabItem36"
        Me.SuperTabItem36.Text = "Up Down Lay"
        '
        'SuperTabControlPanel35
        '
        Me.SuperTabControlPanel35.Controls.Add(Me.Panel36)
        Me.SuperTabControlPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel35.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel35.Name = "SuperTabControlPanel35"
        Me.SuperTabControlPanel35.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel35.TabIndex = 0
        Me.SuperTabControlPanel35.TabItem = Me.SuperTabItem35
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.Controls.Add(Me.TableLayoutPanel66)
        Me.Panel36.Controls.Add(Me.PanelEx3)
        Me.Panel36.Controls.Add(Me.TableLayoutPanel62)
        Me.Panel36.Controls.Add(Me.TableLayoutPanel63)
        Me.Panel36.Controls.Add(Me.TableLayoutPanel64)
        Me.Panel36.Controls.Add(Me.TableLayoutPanel65)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(722, 321)
        Me.Panel36.TabIndex = 4
        '
        'TableLayoutPanel66
        '
        Me.TableLayoutPanel66.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel66.ColumnCount = 2
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.layxyziflose, 1, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.LabelX134, 0, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.layxyzifwin, 1, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.LabelX135, 0, 0)
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(281, 157)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 2
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(329, 75)
        Me.TableLayoutPanel66.TabIndex = 395
        '
        'layxyziflose
        '
        Me.layxyziflose.DisplayMember = "Text"
        Me.layxyziflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyziflose.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.layxyziflose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.layxyziflose.FormattingEnabled = True
        Me.layxyziflose.ItemHeight = 20
        Me.layxyziflose.Items.AddRange(New Object() {Me.ComboItem55, Me.ComboItem56, Me.ComboItem57, Me.ComboItem58, Me.ComboItem59, Me.ComboItem60, Me.ComboItem61, Me.ComboItem62})
        Me.layxyziflose.Location = New System.Drawing.Point(98, 44)
        Me.layxyziflose.Margin = New System.Windows.Forms.Padding(6)
        Me.layxyziflose.Name = "layxyziflose"
        Me.layxyziflose.Size = New System.Drawing.Size(224, 26)
        Me.layxyziflose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layxyziflose.TabIndex = 6
        '
        'ComboItem55
        '
        Me.ComboItem55.Text = "Go Up One Place"
        '
        'ComboItem56
        '
        Me.ComboItem56.Text = "Go Up Two Places"
        '
        'ComboItem57
        '
        Me.ComboItem57.Text = "Go Up Three Places"
        '
        'ComboItem58
        '
        Me.ComboItem58.Text = "Go Down One Place"
        '
        'ComboItem59
        '
        Me.ComboItem59.Text = "Go Down Two Places"
        '
        'ComboItem60
        '
        Me.ComboItem60.Text = "Go Down Three Places"
        '
        'ComboItem61
        '
        Me.ComboItem61.Text = "Do Nothing"
        '
        'ComboItem62
        '
        Me.ComboItem62.Text = "Go Back to The Beginning"
        '
        'LabelX134
        '
        Me.LabelX134.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX134.Location = New System.Drawing.Point(4, 41)
        Me.LabelX134.Name = "LabelX134"
        Me.LabelX134.Size = New System.Drawing.Size(84, 30)
        Me.LabelX134.TabIndex = 310
        Me.LabelX134.Text = "If Lose"
        Me.LabelX134.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'layxyzifwin
        '
        Me.layxyzifwin.DisplayMember = "Text"
        Me.layxyzifwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzifwin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.layxyzifwin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.layxyzifwin.FormattingEnabled = True
        Me.layxyzifwin.ItemHeight = 20
        Me.layxyzifwin.Items.AddRange(New Object() {Me.ComboItem63, Me.ComboItem64, Me.ComboItem65, Me.ComboItem66, Me.ComboItem67, Me.ComboItem68, Me.ComboItem69, Me.ComboItem70})
        Me.layxyzifwin.Location = New System.Drawing.Point(98, 7)
        Me.layxyzifwin.Margin = New System.Windows.Forms.Padding(6)
        Me.layxyzifwin.Name = "layxyzifwin"
        Me.layxyzifwin.Size = New System.Drawing.Size(224, 26)
        Me.layxyzifwin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layxyzifwin.TabIndex = 5
        '
        'ComboItem63
        '
        Me.ComboItem63.Text = "Go Up One Place"
        '
        'ComboItem64
        '
        Me.ComboItem64.Text = "Go Up Two Places"
        '
        'ComboItem65
        '
        Me.ComboItem65.Text = "Go Up Three Places"
        '
        'ComboItem66
        '
        Me.ComboItem66.Text = "Go Down One Place"
        '
        'ComboItem67
        '
        Me.ComboItem67.Text = "Go Down Two Places"
        '
        'ComboItem68
        '
        Me.ComboItem68.Text = "Go Down Three Places"
        '
        'ComboItem69
        '
        Me.ComboItem69.Text = "Do Nothing"
        '
        'ComboItem70
        '
        Me.ComboItem70.Text = "Go Back to The Beginning"
        '
        'LabelX135
        '
        Me.LabelX135.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX135.Location = New System.Drawing.Point(4, 4)
        Me.LabelX135.Name = "LabelX135"
        Me.LabelX135.Size = New System.Drawing.Size(84, 30)
        Me.LabelX135.TabIndex = 309
        Me.LabelX135.Text = "If Win"
        Me.LabelX135.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.PanelEx4)
        Me.PanelEx3.Controls.Add(Me.ButtonX1)
        Me.PanelEx3.Controls.Add(Me.layxyzpreset)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(15, 285)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx3.Size = New System.Drawing.Size(221, 60)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 394
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel58)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx4.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(219, 24)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 389
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.ColumnCount = 1
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel58.Controls.Add(Me.LabelX119, 0, 0)
        Me.TableLayoutPanel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel58.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        Me.TableLayoutPanel58.RowCount = 1
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel58.Size = New System.Drawing.Size(219, 24)
        Me.TableLayoutPanel58.TabIndex = 389
        '
        'LabelX119
        '
        Me.LabelX119.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX119.Location = New System.Drawing.Point(3, 3)
        Me.LabelX119.Name = "LabelX119"
        Me.LabelX119.Size = New System.Drawing.Size(213, 18)
        Me.LabelX119.TabIndex = 382
        Me.LabelX119.Text = "Preset Series Settings"
        Me.LabelX119.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(129, 29)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(79, 24)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = ""
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 16.0!
        Me.ButtonX1.TabIndex = 385
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Load"
        '
        'layxyzpreset
        '
        Me.layxyzpreset.DisplayMember = "Text"
        Me.layxyzpreset.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.layxyzpreset.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyzpreset.FormattingEnabled = True
        Me.layxyzpreset.ItemHeight = 20
        Me.layxyzpreset.Items.AddRange(New Object() {Me.ComboItem52, Me.ComboItem53, Me.ComboItem54})
        Me.layxyzpreset.Location = New System.Drawing.Point(16, 28)
        Me.layxyzpreset.Name = "layxyzpreset"
        Me.layxyzpreset.Size = New System.Drawing.Size(102, 26)
        Me.layxyzpreset.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layxyzpreset.TabIndex = 384
        Me.layxyzpreset.TabStop = False
        Me.layxyzpreset.Text = "Fibonacci"
        '
        'ComboItem52
        '
        Me.ComboItem52.Text = "Fibonacci"
        '
        'ComboItem53
        '
        Me.ComboItem53.Text = "1326"
        '
        'ComboItem54
        '
        Me.ComboItem54.Text = "Default"
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.ColumnCount = 2
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.LabelX120, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.layxyzlength, 1, 0)
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(15, 227)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 1
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(221, 48)
        Me.TableLayoutPanel62.TabIndex = 393
        '
        'LabelX120
        '
        Me.LabelX120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX120.Location = New System.Drawing.Point(3, 3)
        Me.LabelX120.Name = "LabelX120"
        Me.LabelX120.Size = New System.Drawing.Size(125, 42)
        Me.LabelX120.TabIndex = 369
        Me.LabelX120.Text = "Sequence Length"
        Me.LabelX120.WordWrap = True
        '
        'layxyzlength
        '
        Me.layxyzlength.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyzlength.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyzlength.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyzlength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzlength.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyzlength.Location = New System.Drawing.Point(141, 10)
        Me.layxyzlength.Margin = New System.Windows.Forms.Padding(10)
        Me.layxyzlength.MaxValue = 20
        Me.layxyzlength.MinValue = 1
        Me.layxyzlength.Name = "layxyzlength"
        Me.layxyzlength.ShowUpDown = True
        Me.layxyzlength.Size = New System.Drawing.Size(70, 25)
        Me.layxyzlength.TabIndex = 7
        Me.layxyzlength.Value = 1
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.ColumnCount = 2
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.layxyzlink, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.layxyztarget, 0, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.layxyztargetvalue, 1, 1)
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(87, 59)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 2
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(523, 92)
        Me.TableLayoutPanel63.TabIndex = 392
        '
        'layxyzlink
        '
        Me.layxyzlink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyzlink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzlink.Location = New System.Drawing.Point(3, 3)
        Me.layxyzlink.Name = "layxyzlink"
        Me.layxyzlink.Size = New System.Drawing.Size(427, 40)
        Me.layxyzlink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layxyzlink.TabIndex = 2
        Me.layxyzlink.Text = "Link Initial Stake to Cumulative Total"
        '
        'layxyztarget
        '
        Me.layxyztarget.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyztarget.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyztarget.Location = New System.Drawing.Point(3, 49)
        Me.layxyztarget.Name = "layxyztarget"
        Me.layxyztarget.Size = New System.Drawing.Size(427, 40)
        Me.layxyztarget.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layxyztarget.TabIndex = 3
        Me.layxyztarget.Text = "Reset Series if Percentage Target of Cumulative Total Hit <b>>=</b>"
        '
        'layxyztargetvalue
        '
        Me.layxyztargetvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyztargetvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyztargetvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyztargetvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyztargetvalue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyztargetvalue.Increment = 0.1R
        Me.layxyztargetvalue.Location = New System.Drawing.Point(443, 56)
        Me.layxyztargetvalue.Margin = New System.Windows.Forms.Padding(10)
        Me.layxyztargetvalue.MaxValue = 1000.0R
        Me.layxyztargetvalue.MinValue = 0.1R
        Me.layxyztargetvalue.Name = "layxyztargetvalue"
        Me.layxyztargetvalue.ShowUpDown = True
        Me.layxyztargetvalue.Size = New System.Drawing.Size(70, 25)
        Me.layxyztargetvalue.TabIndex = 4
        Me.layxyztargetvalue.Value = 1.5R
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.ColumnCount = 5
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.layxyzstart, 1, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.LabelX132, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.LabelX133, 3, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.layxyzper, 4, 0)
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(87, 8)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 1
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(523, 43)
        Me.TableLayoutPanel64.TabIndex = 391
        '
        'layxyzstart
        '
        Me.layxyzstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyzstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyzstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyzstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyzstart.Increment = 0.01R
        Me.layxyzstart.Location = New System.Drawing.Point(131, 10)
        Me.layxyzstart.Margin = New System.Windows.Forms.Padding(10)
        Me.layxyzstart.MaxValue = 100000000.0R
        Me.layxyzstart.MinValue = 10.0R
        Me.layxyzstart.Name = "layxyzstart"
        Me.layxyzstart.Size = New System.Drawing.Size(80, 25)
        Me.layxyzstart.TabIndex = 0
        Me.layxyzstart.Value = 100.0R
        '
        'LabelX132
        '
        Me.LabelX132.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX132.Location = New System.Drawing.Point(3, 3)
        Me.LabelX132.Name = "LabelX132"
        Me.LabelX132.Size = New System.Drawing.Size(115, 37)
        Me.LabelX132.TabIndex = 365
        Me.LabelX132.Text = "Start Bank"
        '
        'LabelX133
        '
        Me.LabelX133.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX133.Location = New System.Drawing.Point(304, 3)
        Me.LabelX133.Name = "LabelX133"
        Me.LabelX133.Size = New System.Drawing.Size(115, 37)
        Me.LabelX133.TabIndex = 366
        Me.LabelX133.Text = "Percent % to Bet"
        '
        'layxyzper
        '
        Me.layxyzper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyzper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyzper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyzper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzper.Increment = 0.1R
        Me.layxyzper.Location = New System.Drawing.Point(432, 10)
        Me.layxyzper.Margin = New System.Windows.Forms.Padding(10)
        Me.layxyzper.MaxValue = 100.0R
        Me.layxyzper.MinValue = 0.1R
        Me.layxyzper.Name = "layxyzper"
        Me.layxyzper.ShowUpDown = True
        Me.layxyzper.Size = New System.Drawing.Size(81, 25)
        Me.layxyzper.TabIndex = 1
        Me.layxyzper.Value = 1.0R
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel65.ColumnCount = 7
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz20, 5, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz19, 4, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz18, 3, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz17, 2, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz16, 1, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz15, 0, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz14, 6, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz13, 5, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz12, 4, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz11, 3, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz10, 2, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz9, 1, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz8, 0, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz7, 6, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz6, 5, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz5, 4, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz4, 3, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz3, 2, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz2, 1, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.layxyz1, 0, 0)
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(281, 230)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 3
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(401, 107)
        Me.TableLayoutPanel65.TabIndex = 390
        '
        'layxyz20
        '
        Me.layxyz20.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz20.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz20.Increment = 0.01R
        Me.layxyz20.Location = New System.Drawing.Point(291, 76)
        Me.layxyz20.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz20.MaxValue = 1000000.0R
        Me.layxyz20.MinValue = 0.01R
        Me.layxyz20.Name = "layxyz20"
        Me.layxyz20.Size = New System.Drawing.Size(46, 22)
        Me.layxyz20.TabIndex = 27
        Me.layxyz20.Value = 1.0R
        '
        'layxyz19
        '
        Me.layxyz19.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz19.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz19.Increment = 0.01R
        Me.layxyz19.Location = New System.Drawing.Point(234, 76)
        Me.layxyz19.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz19.MaxValue = 1000000.0R
        Me.layxyz19.MinValue = 0.01R
        Me.layxyz19.Name = "layxyz19"
        Me.layxyz19.Size = New System.Drawing.Size(46, 22)
        Me.layxyz19.TabIndex = 26
        Me.layxyz19.Value = 1.0R
        '
        'layxyz18
        '
        Me.layxyz18.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz18.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz18.Increment = 0.01R
        Me.layxyz18.Location = New System.Drawing.Point(177, 76)
        Me.layxyz18.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz18.MaxValue = 1000000.0R
        Me.layxyz18.MinValue = 0.01R
        Me.layxyz18.Name = "layxyz18"
        Me.layxyz18.Size = New System.Drawing.Size(46, 22)
        Me.layxyz18.TabIndex = 25
        Me.layxyz18.Value = 1.0R
        '
        'layxyz17
        '
        Me.layxyz17.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz17.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz17.Increment = 0.01R
        Me.layxyz17.Location = New System.Drawing.Point(120, 76)
        Me.layxyz17.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz17.MaxValue = 1000000.0R
        Me.layxyz17.MinValue = 0.01R
        Me.layxyz17.Name = "layxyz17"
        Me.layxyz17.Size = New System.Drawing.Size(46, 22)
        Me.layxyz17.TabIndex = 24
        Me.layxyz17.Value = 1.0R
        '
        'layxyz16
        '
        Me.layxyz16.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz16.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz16.Increment = 0.01R
        Me.layxyz16.Location = New System.Drawing.Point(63, 76)
        Me.layxyz16.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz16.MaxValue = 1000000.0R
        Me.layxyz16.MinValue = 0.01R
        Me.layxyz16.Name = "layxyz16"
        Me.layxyz16.Size = New System.Drawing.Size(46, 22)
        Me.layxyz16.TabIndex = 23
        Me.layxyz16.Value = 1.0R
        '
        'layxyz15
        '
        Me.layxyz15.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz15.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz15.Increment = 0.01R
        Me.layxyz15.Location = New System.Drawing.Point(6, 76)
        Me.layxyz15.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz15.MaxValue = 1000000.0R
        Me.layxyz15.MinValue = 0.01R
        Me.layxyz15.Name = "layxyz15"
        Me.layxyz15.Size = New System.Drawing.Size(46, 22)
        Me.layxyz15.TabIndex = 22
        Me.layxyz15.Value = 1.0R
        '
        'layxyz14
        '
        Me.layxyz14.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz14.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyz14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layxyz14.Increment = 0.01R
        Me.layxyz14.Location = New System.Drawing.Point(348, 41)
        Me.layxyz14.Margin = New System.Windows.Forms.Padding(5)
        Me.layxyz14.MaxValue = 1000000.0R
        Me.layxyz14.MinValue = 0.01R
        Me.layxyz14.Name = "layxyz14"
        Me.layxyz14.Size = New System.Drawing.Size(47, 22)
        Me.layxyz14.TabIndex = 21
        Me.layxyz14.Value = 1.0R
        '
        'layxyz13
        '
        Me.layxyz13.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layxyz13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layxyz13.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layxyz13.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
