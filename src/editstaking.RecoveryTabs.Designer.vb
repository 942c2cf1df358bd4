Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(409, 187)
        Me.TableLayoutPanel41.TabIndex = 43
        '
        'rec3startbank
        '
        Me.rec3startbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rec3startbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3startbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rec3startbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3startbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rec3startbank.Increment = 0.01R
        Me.rec3startbank.Location = New System.Drawing.Point(317, 8)
        Me.rec3startbank.Margin = New System.Windows.Forms.Padding(8)
        Me.rec3startbank.MaxValue = 100000000.0R
        Me.rec3startbank.MinValue = 10.0R
        Me.rec3startbank.Name = "rec3startbank"
        Me.rec3startbank.Size = New System.Drawing.Size(84, 25)
        Me.rec3startbank.TabIndex = 0
        Me.rec3startbank.Value = 100.0R
        '
        'rec3percent
        '
        Me.rec3percent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rec3percent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3percent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rec3percent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3percent.Increment = 0.1R
        Me.rec3percent.Location = New System.Drawing.Point(317, 45)
        Me.rec3percent.Margin = New System.Windows.Forms.Padding(8)
        Me.rec3percent.MaxValue = 100.0R
        Me.rec3percent.MinValue = 0.1R
        Me.rec3percent.Name = "rec3percent"
        Me.rec3percent.ShowUpDown = True
        Me.rec3percent.Size = New System.Drawing.Size(84, 25)
        Me.rec3percent.TabIndex = 1
        Me.rec3percent.Value = 1.0R
        '
        'rec3bets
        '
        Me.rec3bets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rec3bets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3bets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rec3bets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3bets.Location = New System.Drawing.Point(317, 156)
        Me.rec3bets.Margin = New System.Windows.Forms.Padding(8)
        Me.rec3bets.MaxValue = 200
        Me.rec3bets.MinValue = 1
        Me.rec3bets.Name = "rec3bets"
        Me.rec3bets.ShowUpDown = True
        Me.rec3bets.Size = New System.Drawing.Size(84, 25)
        Me.rec3bets.TabIndex = 4
        Me.rec3bets.Value = 4
        '
        'LabelX111
        '
        Me.LabelX111.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX111.Location = New System.Drawing.Point(3, 151)
        Me.LabelX111.Name = "LabelX111"
        Me.LabelX111.Size = New System.Drawing.Size(303, 33)
        Me.LabelX111.TabIndex = 37
        Me.LabelX111.Text = "Over No. Of Bets"
        '
        'rec3recover
        '
        Me.rec3recover.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rec3recover.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3recover.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rec3recover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3recover.Location = New System.Drawing.Point(317, 82)
        Me.rec3recover.Margin = New System.Windows.Forms.Padding(8)
        Me.rec3recover.MaxValue = 100
        Me.rec3recover.MinValue = 0
        Me.rec3recover.Name = "rec3recover"
        Me.rec3recover.ShowUpDown = True
        Me.rec3recover.Size = New System.Drawing.Size(84, 25)
        Me.rec3recover.TabIndex = 2
        Me.rec3recover.Value = 100
        '
        'rec3cycles
        '
        Me.rec3cycles.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rec3cycles.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rec3cycles.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rec3cycles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3cycles.Location = New System.Drawing.Point(318, 120)
        Me.rec3cycles.Margin = New System.Windows.Forms.Padding(9)
        Me.rec3cycles.MaxValue = 200
        Me.rec3cycles.MinValue = 1
        Me.rec3cycles.Name = "rec3cycles"
        Me.rec3cycles.ShowUpDown = True
        Me.rec3cycles.Size = New System.Drawing.Size(82, 25)
        Me.rec3cycles.TabIndex = 3
        Me.rec3cycles.Value = 2
        '
        'LabelX112
        '
        Me.LabelX112.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX112.Location = New System.Drawing.Point(3, 114)
        Me.LabelX112.Name = "LabelX112"
        Me.LabelX112.Size = New System.Drawing.Size(303, 31)
        Me.LabelX112.TabIndex = 36
        Me.LabelX112.Text = "Cycle Reset"
        '
        'LabelX113
        '
        Me.LabelX113.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX113.Location = New System.Drawing.Point(3, 77)
        Me.LabelX113.Name = "LabelX113"
        Me.LabelX113.Size = New System.Drawing.Size(303, 31)
        Me.LabelX113.TabIndex = 35
        Me.LabelX113.Text = "Recovery Percentage"
        '
        'LabelX115
        '
        Me.LabelX115.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX115.Location = New System.Drawing.Point(3, 3)
        Me.LabelX115.Name = "LabelX115"
        Me.LabelX115.Size = New System.Drawing.Size(303, 31)
        Me.LabelX115.TabIndex = 30
        Me.LabelX115.Text = "Start Bank"
        '
        'LabelX114
        '
        Me.LabelX114.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX114.Location = New System.Drawing.Point(3, 40)
        Me.LabelX114.Name = "LabelX114"
        Me.LabelX114.Size = New System.Drawing.Size(303, 31)
        Me.LabelX114.TabIndex = 31
        Me.LabelX114.Text = "Percent % to Bet"
        '
        'SuperTabItem18
        '
        Me.SuperTabItem18.AttachedControl = Me.SuperTabControlPanel18
        Me.SuperTabItem18.GlobalItem = False
        Me.SuperTabItem18.Name = "SuperTabItem18"
        Me.SuperTabItem18.Text = "Recovery Type 3"
        '
        'SuperTabControlPanel16
        '
        Me.SuperTabControlPanel16.Controls.Add(Me.Panel24)
        Me.SuperTabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel16.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel16.Name = "SuperTabControlPanel16"
        Me.SuperTabControlPanel16.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel16.TabIndex = 0
        Me.SuperTabControlPanel16.TabItem = Me.SuperTabItem16
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Controls.Add(Me.TableLayoutPanel46)
        Me.Panel24.Controls.Add(Me.TableLayoutPanel40)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(722, 321)
        Me.Panel24.TabIndex = 2
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 1
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.bperrecinitialstake, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.bperreclink, 0, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.bperreccom, 0, 2)
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(154, 210)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 3
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(344, 129)
        Me.TableLayoutPanel46.TabIndex = 31
        '
        'bperrecinitialstake
        '
        Me.bperrecinitialstake.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperrecinitialstake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecinitialstake.Location = New System.Drawing.Point(5, 5)
        Me.bperrecinitialstake.Margin = New System.Windows.Forms.Padding(5)
        Me.bperrecinitialstake.Name = "bperrecinitialstake"
        Me.bperrecinitialstake.Size = New System.Drawing.Size(334, 33)
        Me.bperrecinitialstake.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bperrecinitialstake.TabIndex = 5
        Me.bperrecinitialstake.Text = "Recover Initial Stake For Every Bet"
        '
        'bperreclink
        '
        Me.bperreclink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperreclink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreclink.Location = New System.Drawing.Point(5, 48)
        Me.bperreclink.Margin = New System.Windows.Forms.Padding(5)
        Me.bperreclink.Name = "bperreclink"
        Me.bperreclink.Size = New System.Drawing.Size(334, 33)
        Me.bperreclink.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bperreclink.TabIndex = 6
        Me.bperreclink.Text = "Always Link Initial Stake to Cumulative Bank"
        '
        'bperreccom
        '
        Me.bperreccom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperreccom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreccom.Location = New System.Drawing.Point(5, 91)
        Me.bperreccom.Margin = New System.Windows.Forms.Padding(5)
        Me.bperreccom.Name = "bperreccom"
        Me.bperreccom.Size = New System.Drawing.Size(334, 33)
        Me.bperreccom.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bperreccom.TabIndex = 7
        Me.bperreccom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to se" &
    "e effect !"
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.ColumnCount = 2
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.bperrecstart, 1, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.bperrecpercent, 1, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.bperrecbets, 1, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX107, 0, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.bperreccycle, 1, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX106, 0, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.bperrecamount, 1, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX105, 0, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX104, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX103, 0, 1)
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(154, 7)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 5
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(344, 197)
        Me.TableLayoutPanel40.TabIndex = 30
        '
        'bperrecstart
        '
        Me.bperrecstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bperrecstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperrecstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bperrecstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bperrecstart.Increment = 0.01R
        Me.bperrecstart.Location = New System.Drawing.Point(252, 8)
        Me.bperrecstart.Margin = New System.Windows.Forms.Padding(8)
        Me.bperrecstart.MaxValue = 100000000.0R
        Me.bperrecstart.MinValue = 10.0R
        Me.bperrecstart.Name = "bperrecstart"
        Me.bperrecstart.Size = New System.Drawing.Size(84, 25)
        Me.bperrecstart.TabIndex = 0
        Me.bperrecstart.Value = 100.0R
        '
        'bperrecpercent
        '
        Me.bperrecpercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bperrecpercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperrecpercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bperrecpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecpercent.Increment = 0.1R
        Me.bperrecpercent.Location = New System.Drawing.Point(252, 47)
        Me.bperrecpercent.Margin = New System.Windows.Forms.Padding(8)
        Me.bperrecpercent.MaxValue = 100.0R
        Me.bperrecpercent.MinValue = 0.1R
        Me.bperrecpercent.Name = "bperrecpercent"
        Me.bperrecpercent.ShowUpDown = True
        Me.bperrecpercent.Size = New System.Drawing.Size(84, 25)
        Me.bperrecpercent.TabIndex = 1
        Me.bperrecpercent.Value = 1.0R
        '
        'bperrecbets
        '
        Me.bperrecbets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bperrecbets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperrecbets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bperrecbets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecbets.Location = New System.Drawing.Point(252, 164)
        Me.bperrecbets.Margin = New System.Windows.Forms.Padding(8)
        Me.bperrecbets.MaxValue = 200
        Me.bperrecbets.MinValue = 1
        Me.bperrecbets.Name = "bperrecbets"
        Me.bperrecbets.ShowUpDown = True
        Me.bperrecbets.Size = New System.Drawing.Size(84, 25)
        Me.bperrecbets.TabIndex = 4
        Me.bperrecbets.Value = 4
        '
        'LabelX107
        '
        Me.LabelX107.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX107.Location = New System.Drawing.Point(3, 159)
        Me.LabelX107.Name = "LabelX107"
        Me.LabelX107.Size = New System.Drawing.Size(238, 35)
        Me.LabelX107.TabIndex = 24
        Me.LabelX107.Text = "Over No. Of Bets"
        '
        'bperreccycle
        '
        Me.bperreccycle.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bperreccycle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperreccycle.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bperreccycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreccycle.Location = New System.Drawing.Point(252, 125)
        Me.bperreccycle.Margin = New System.Windows.Forms.Padding(8)
        Me.bperreccycle.MaxValue = 200
        Me.bperreccycle.MinValue = 1
        Me.bperreccycle.Name = "bperreccycle"
        Me.bperreccycle.ShowUpDown = True
        Me.bperreccycle.Size = New System.Drawing.Size(84, 25)
        Me.bperreccycle.TabIndex = 3
        Me.bperreccycle.Value = 2
        '
        'LabelX106
        '
        Me.LabelX106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX106.Location = New System.Drawing.Point(3, 120)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.Size = New System.Drawing.Size(238, 33)
        Me.LabelX106.TabIndex = 23
        Me.LabelX106.Text = "Cycle Reset"
        '
        'bperrecamount
        '
        Me.bperrecamount.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bperrecamount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bperrecamount.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bperrecamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecamount.Location = New System.Drawing.Point(252, 86)
        Me.bperrecamount.Margin = New System.Windows.Forms.Padding(8)
        Me.bperrecamount.MaxValue = 100
        Me.bperrecamount.MinValue = 0
        Me.bperrecamount.Name = "bperrecamount"
        Me.bperrecamount.ShowUpDown = True
        Me.bperrecamount.Size = New System.Drawing.Size(84, 25)
        Me.bperrecamount.TabIndex = 2
        Me.bperrecamount.Value = 100
        '
        'LabelX105
        '
        Me.LabelX105.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX105.Location = New System.Drawing.Point(3, 81)
        Me.LabelX105.Name = "LabelX105"
        Me.LabelX105.Size = New System.Drawing.Size(238, 33)
        Me.LabelX105.TabIndex = 22
        Me.LabelX105.Text = "Recovery Percentage"
        '
        'LabelX104
        '
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX104.Location = New System.Drawing.Point(3, 3)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(238, 33)
        Me.LabelX104.TabIndex = 17
        Me.LabelX104.Text = "Start Bank"
        '
        'LabelX103
        '
        Me.LabelX103.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX103.Location = New System.Drawing.Point(3, 42)
        Me.LabelX103.Name = "LabelX103"
        Me.LabelX103.Size = New System.Drawing.Size(238, 33)
        Me.LabelX103.TabIndex = 18
        Me.LabelX103.Text = "Percent % to Bet"
        '
        'SuperTabItem16
        '
        Me.SuperTabItem16.AttachedControl = Me.SuperTabControlPanel16
        Me.SuperTabItem16.GlobalItem = False
        Me.SuperTabItem16.Name = "SuperTabItem16"
        Me.SuperTabItem16.Text = "Recovery"
        '
        'SuperTabControlPanel15
        '
        Me.SuperTabControlPanel15.Controls.Add(Me.Panel23)
        Me.SuperTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel15.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel15.Name = "SuperTabControlPanel15"
        Me.SuperTabControlPanel15.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel15.TabIndex = 0
        Me.SuperTabControlPanel15.TabItem = Me.SuperTabItem15
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Controls.Add(Me.TableLayoutPanel39)
        Me.Panel23.Controls.Add(Me.llp28link)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(722, 321)
        Me.Panel23.TabIndex = 2
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.ColumnCount = 2
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.llp28percent, 1, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.llp28start, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.LabelX101, 0, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.LabelX102, 0, 0)
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(190, 101)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 2
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(286, 93)
        Me.TableLayoutPanel39.TabIndex = 17
        '
        'llp28percent
        '
        Me.llp28percent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.llp28percent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.llp28percent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.llp28percent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llp28percent.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llp28percent.Increment = 0.01R
        Me.llp28percent.Location = New System.Drawing.Point(196, 56)
        Me.llp28percent.Margin = New System.Windows.Forms.Padding(10)
        Me.llp28percent.MaxValue = 1000.0R
        Me.llp28percent.MinValue = 0.01R
        Me.llp28percent.Name = "llp28percent"
        Me.llp28percent.Size = New System.Drawing.Size(80, 25)
        Me.llp28percent.TabIndex = 1
        Me.llp28percent.Value = 1.0R
        '
        'llp28start
        '
        Me.llp28start.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.llp28start.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.llp28start.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.llp28start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llp28start.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llp28start.Increment = 0.01R
        Me.llp28start.Location = New System.Drawing.Point(196, 10)
        Me.llp28start.Margin = New System.Windows.Forms.Padding(10)
        Me.llp28start.MaxValue = 100000000.0R
        Me.llp28start.MinValue = 10.0R
        Me.llp28start.Name = "llp28start"
        Me.llp28start.Size = New System.Drawing.Size(80, 25)
        Me.llp28start.TabIndex = 0
        Me.llp28start.Value = 100.0R
        '
        'LabelX101
        '
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX101.Location = New System.Drawing.Point(3, 49)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(180, 41)
        Me.LabelX101.TabIndex = 13
        Me.LabelX101.Text = "% of Bank to = 1 Point"
        '
        'LabelX102
        '
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX102.Location = New System.Drawing.Point(3, 3)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(180, 40)
        Me.LabelX102.TabIndex = 12
        Me.LabelX102.Text = "Start Bank"
        '
        'llp28link
        '
        Me.llp28link.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.llp28link.Location = New System.Drawing.Point(190, 217)
        Me.llp28link.Name = "llp28link"
        Me.llp28link.Size = New System.Drawing.Size(304, 27)
        Me.llp28link.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.llp28link.TabIndex = 2
        Me.llp28link.Text = "Link Points Value to Cumulative Bank"
        '
        'SuperTabItem15
        '
        Me.SuperTabItem15.AttachedControl = Me.SuperTabControlPanel15
        Me.SuperTabItem15.GlobalItem = False
        Me.SuperTabItem15.Name = "SuperTabItem15"
        Me.SuperTabItem15.Text = "LP 28"
        '
        'SuperTabControlPanel13
        '
        Me.SuperTabControlPanel13.Controls.Add(Me.Panel21)
        Me.SuperTabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel13.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel13.Name = "SuperTabControlPanel13"
        Me.SuperTabControlPanel13.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel13.TabIndex = 0
        Me.SuperTabControlPanel13.TabItem = Me.SuperTabItem13
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Controls.Add(Me.Panel29)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(722, 321)
        Me.Panel21.TabIndex = 2
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Controls.Add(Me.SuperTabControl2)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(722, 321)
        Me.Panel29.TabIndex = 2
        '
        'SuperTabControl2
        '
        Me.SuperTabControl2.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl2.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl2.ControlBox.Name = ""
        Me.SuperTabControl2.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl2.ControlBox.MenuBox, Me.SuperTabControl2.ControlBox.CloseBox})
        Me.SuperTabControl2.ControlBox.Visible = False
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel24)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel25)
        Me.SuperTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl2.Name = "SuperTabControl2"
        Me.SuperTabControl2.ReorderTabsEnabled = True
        Me.SuperTabControl2.SelectedTabFont = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl2.SelectedTabIndex = 1
        Me.SuperTabControl2.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControl2.TabFont = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.TabIndex = 372
        Me.SuperTabControl2.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem25, Me.SuperTabItem26})
        Me.SuperTabControl2.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Windows7Taskbar
        Me.SuperTabControl2.Text = "SuperTabControl2"
        '
        'SuperTabControlPanel24
        '
        Me.SuperTabControlPanel24.Controls.Add(Me.Panel50)
        Me.SuperTabControlPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel24.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel24.Name = "SuperTabControlPanel24"
        Me.SuperTabControlPanel24.Size = New System.Drawing.Size(722, 296)
        Me.SuperTabControlPanel24.TabIndex = 1
        Me.SuperTabControlPanel24.TabItem = Me.SuperTabItem25
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.Controls.Add(Me.PanelEx12)
        Me.Panel50.Controls.Add(Me.TableLayoutPanel34)
        Me.Panel50.Controls.Add(Me.TableLayoutPanel33)
        Me.Panel50.Controls.Add(Me.TableLayoutPanel32)
        Me.Panel50.Controls.Add(Me.TableLayoutPanel29)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(722, 296)
        Me.Panel50.TabIndex = 1
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx12.Controls.Add(Me.PanelEx14)
        Me.PanelEx12.Controls.Add(Me.ButtonX9)
        Me.PanelEx12.Controls.Add(Me.xyzpreset)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Location = New System.Drawing.Point(31, 250)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx12.Size = New System.Drawing.Size(221, 60)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 386
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx14.Controls.Add(Me.TableLayoutPanel25)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx14.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(219, 24)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 389
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 1
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX34, 0, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(219, 24)
        Me.TableLayoutPanel25.TabIndex = 389
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX34.Location = New System.Drawing.Point(3, 3)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(213, 18)
        Me.LabelX34.TabIndex = 382
        Me.LabelX34.Text = "Preset Series Settings"
        Me.LabelX34.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX9.Location = New System.Drawing.Point(129, 29)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(79, 24)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX9.Symbol = ChrW(&HF08B)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSize = 16.0!
        Me.ButtonX9.TabIndex = 385
        Me.ButtonX9.TabStop = False
        Me.ButtonX9.Text = "Load"
        '
        'xyzpreset
        '
        Me.xyzpreset.DisplayMember = "Text"
        Me.xyzpreset.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.xyzpreset.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzpreset.FormattingEnabled = True
        Me.xyzpreset.ItemHeight = 20
        Me.xyzpreset.Items.AddRange(New Object() {Me.ComboItem49, Me.ComboItem50, Me.ComboItem51})
        Me.xyzpreset.Location = New System.Drawing.Point(16, 28)
        Me.xyzpreset.Name = "xyzpreset"
        Me.xyzpreset.Size = New System.Drawing.Size(102, 26)
        Me.xyzpreset.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.xyzpreset.TabIndex = 384
        Me.xyzpreset.TabStop = False
        Me.xyzpreset.Text = "Fibonacci"
        '
        'ComboItem49
        '
        Me.ComboItem49.Text = "Fibonacci"
        '
        'ComboItem50
        '
        Me.ComboItem50.Text = "1326"
        '
        'ComboItem51
        '
        Me.ComboItem51.Text = "Default"
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.ColumnCount = 2
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.LabelX74, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.y1, 1, 0)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(31, 187)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(221, 48)
        Me.TableLayoutPanel34.TabIndex = 374
        '
        'LabelX74
        '
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX74.Location = New System.Drawing.Point(3, 3)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(125, 42)
        Me.LabelX74.TabIndex = 369
        Me.LabelX74.Text = "Sequence Length"
        Me.LabelX74.WordWrap = True
        '
        'y1
        '
        Me.y1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.y1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.y1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.y1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.y1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1.Location = New System.Drawing.Point(141, 10)
        Me.y1.Margin = New System.Windows.Forms.Padding(10)
        Me.y1.MaxValue = 20
        Me.y1.MinValue = 1
        Me.y1.Name = "y1"
        Me.y1.ShowUpDown = True
        Me.y1.Size = New System.Drawing.Size(70, 25)
        Me.y1.TabIndex = 5
        Me.y1.Value = 1
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 2
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.xyzlinkcheck, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.xyzresettarget, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.xyztarget, 1, 1)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(83, 75)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 2
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(523, 92)
        Me.TableLayoutPanel33.TabIndex = 373
        '
        'xyzlinkcheck
        '
        Me.xyzlinkcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzlinkcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzlinkcheck.Location = New System.Drawing.Point(3, 3)
        Me.xyzlinkcheck.Name = "xyzlinkcheck"
        Me.xyzlinkcheck.Size = New System.Drawing.Size(427, 40)
        Me.xyzlinkcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.xyzlinkcheck.TabIndex = 2
        Me.xyzlinkcheck.Text = "Link Initial Stake to Cumulative Total"
        '
        'xyzresettarget
        '
        Me.xyzresettarget.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzresettarget.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzresettarget.Location = New System.Drawing.Point(3, 49)
        Me.xyzresettarget.Name = "xyzresettarget"
        Me.xyzresettarget.Size = New System.Drawing.Size(427, 40)
        Me.xyzresettarget.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.xyzresettarget.TabIndex = 3
        Me.xyzresettarget.Text = "Reset Series if Percentage Target of Cumulative Total Hit <b>>=</b>"
        '
        'xyztarget
        '
        Me.xyztarget.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyztarget.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyztarget.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyztarget.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyztarget.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyztarget.Increment = 0.1R
        Me.xyztarget.Location = New System.Drawing.Point(443, 56)
        Me.xyztarget.Margin = New System.Windows.Forms.Padding(10)
        Me.xyztarget.MaxValue = 1000.0R
        Me.xyztarget.MinValue = 0.1R
        Me.xyztarget.Name = "xyztarget"
        Me.xyztarget.ShowUpDown = True
        Me.xyztarget.Size = New System.Drawing.Size(70, 25)
        Me.xyztarget.TabIndex = 4
        Me.xyztarget.Value = 1.5R
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 5
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.xyzstartl, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.LabelX73, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.LabelX71, 3, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.xyzperl, 4, 0)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(83, 24)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 1
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(523, 43)
        Me.TableLayoutPanel32.TabIndex = 372
        '
        'xyzstartl
        '
        Me.xyzstartl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzstartl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzstartl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyzstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzstartl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzstartl.Increment = 0.01R
        Me.xyzstartl.Location = New System.Drawing.Point(131, 10)
        Me.xyzstartl.Margin = New System.Windows.Forms.Padding(10)
        Me.xyzstartl.MaxValue = 100000000.0R
        Me.xyzstartl.MinValue = 10.0R
        Me.xyzstartl.Name = "xyzstartl"
        Me.xyzstartl.Size = New System.Drawing.Size(80, 25)
        Me.xyzstartl.TabIndex = 0
        Me.xyzstartl.Value = 100.0R
        '
        'LabelX73
        '
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX73.Location = New System.Drawing.Point(3, 3)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(115, 37)
        Me.LabelX73.TabIndex = 365
        Me.LabelX73.Text = "Start Bank"
        '
        'LabelX71
        '
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX71.Location = New System.Drawing.Point(304, 3)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(115, 37)
        Me.LabelX71.TabIndex = 366
        Me.LabelX71.Text = "Percent % to Bet"
        '
        'xyzperl
        '
        Me.xyzperl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzperl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzperl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyzperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzperl.Increment = 0.1R
        Me.xyzperl.Location = New System.Drawing.Point(432, 10)
        Me.xyzperl.Margin = New System.Windows.Forms.Padding(10)
        Me.xyzperl.MaxValue = 100.0R
        Me.xyzperl.MinValue = 0.1R
        Me.xyzperl.Name = "xyzperl"
        Me.xyzperl.ShowUpDown = True
        Me.xyzperl.Size = New System.Drawing.Size(81, 25)
        Me.xyzperl.TabIndex = 1
        Me.xyzperl.Value = 1.0R
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel29.ColumnCount = 7
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel29.Controls.Add(Me.x20, 5, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x19, 4, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x18, 3, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x17, 2, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x16, 1, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x15, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.x14, 6, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x13, 5, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x12, 4, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x11, 3, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x10, 2, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x9, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x8, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.x7, 6, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x6, 5, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x5, 4, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x4, 3, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x3, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x2, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.x1, 0, 0)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(282, 187)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 3
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(401, 107)
        Me.TableLayoutPanel29.TabIndex = 371
        '
        'x20
        '
        Me.x20.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.x20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square

    End Sub

End Class
