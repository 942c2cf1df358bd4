Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.parlaytargetcheck.Name = "parlaytargetcheck"
        Me.parlaytargetcheck.Size = New System.Drawing.Size(206, 35)
        Me.parlaytargetcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.parlaytargetcheck.TabIndex = 372
        Me.parlaytargetcheck.Text = "Profit - Reset if % of the Series Start Total is Hit"
        '
        'parlaystopvalue
        '
        Me.parlaystopvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.parlaystopvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaystopvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.parlaystopvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlaystopvalue.Increment = 0.1R
        Me.parlaystopvalue.Location = New System.Drawing.Point(576, 6)
        Me.parlaystopvalue.Margin = New System.Windows.Forms.Padding(6)
        Me.parlaystopvalue.MaxValue = 100000
        Me.parlaystopvalue.MinValue = 1
        Me.parlaystopvalue.Name = "parlaystopvalue"
        Me.parlaystopvalue.ShowUpDown = True
        Me.parlaystopvalue.Size = New System.Drawing.Size(89, 25)
        Me.parlaystopvalue.TabIndex = 6
        Me.parlaystopvalue.Value = 1.0R
        '
        'parlayignorecheck
        '
        Me.parlayignorecheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlayignorecheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlayignorecheck.Location = New System.Drawing.Point(362, 41)
        Me.parlayignorecheck.Margin = New System.Windows.Forms.Padding(2)
        Me.parlayignorecheck.Name = "parlayignorecheck"
        Me.parlayignorecheck.Size = New System.Drawing.Size(206, 36)
        Me.parlayignorecheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.parlayignorecheck.TabIndex = 374
        Me.parlayignorecheck.Text = "Ignore Losing Bets and Replay the Leg Instead"
        '
        'tparlaydaily
        '
        Me.tparlaydaily.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel72.SetColumnSpan(Me.tparlaydaily, 2)
        Me.tparlaydaily.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaydaily.Location = New System.Drawing.Point(2, 41)
        Me.tparlaydaily.Margin = New System.Windows.Forms.Padding(2)
        Me.tparlaydaily.Name = "tparlaydaily"
        Me.tparlaydaily.Size = New System.Drawing.Size(306, 36)
        Me.tparlaydaily.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.tparlaydaily.TabIndex = 357
        Me.tparlaydaily.Text = "Reset Series Daily"
        '
        'parlaytargetvalue
        '
        Me.parlaytargetvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.parlaytargetvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaytargetvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.parlaytargetvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlaytargetvalue.Increment = 0.05R
        Me.parlaytargetvalue.Location = New System.Drawing.Point(216, 6)
        Me.parlaytargetvalue.Margin = New System.Windows.Forms.Padding(6)
        Me.parlaytargetvalue.MaxValue = 100000
        Me.parlaytargetvalue.MinValue = 0.05R
        Me.parlaytargetvalue.Name = "parlaytargetvalue"
        Me.parlaytargetvalue.ShowUpDown = True
        Me.parlaytargetvalue.Size = New System.Drawing.Size(88, 25)
        Me.parlaytargetvalue.TabIndex = 373
        Me.parlaytargetvalue.Value = 2.0R
        '
        'parlaystopcheck
        '
        Me.parlaystopcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaystopcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlaystopcheck.Location = New System.Drawing.Point(362, 2)
        Me.parlaystopcheck.Margin = New System.Windows.Forms.Padding(2)
        Me.parlaystopcheck.Name = "parlaystopcheck"
        Me.parlaystopcheck.Size = New System.Drawing.Size(206, 35)
        Me.parlaystopcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.parlaystopcheck.TabIndex = 5
        Me.parlaystopcheck.Text = "StopLoss - Reset if % of the Series Start Total is Lost"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 8
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Controls.Add(Me.tparlaystart, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX47, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.tparlayreset, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX45, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX46, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.tparlaypercent, 4, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(14, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(692, 38)
        Me.TableLayoutPanel6.TabIndex = 351
        '
        'tparlaystart
        '
        Me.tparlaystart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tparlaystart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tparlaystart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tparlaystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaystart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tparlaystart.Increment = 0.01R
        Me.tparlaystart.Location = New System.Drawing.Point(115, 5)
        Me.tparlaystart.Margin = New System.Windows.Forms.Padding(5)
        Me.tparlaystart.MaxValue = 100000000
        Me.tparlaystart.MinValue = 10
        Me.tparlaystart.Name = "tparlaystart"
        Me.tparlaystart.Size = New System.Drawing.Size(80, 25)
        Me.tparlaystart.TabIndex = 0
        Me.tparlaystart.Value = 100.0R
        '
        'LabelX47
        '
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX47.Location = New System.Drawing.Point(3, 3)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(104, 32)
        Me.LabelX47.TabIndex = 346
        Me.LabelX47.Text = "Start Bank"
        '
        'tparlayreset
        '
        Me.tparlayreset.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tparlayreset.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tparlayreset.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tparlayreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlayreset.Location = New System.Drawing.Point(605, 5)
        Me.tparlayreset.Margin = New System.Windows.Forms.Padding(5)
        Me.tparlayreset.MaxValue = 50
        Me.tparlayreset.MinValue = 2
        Me.tparlayreset.Name = "tparlayreset"
        Me.tparlayreset.ShowUpDown = True
        Me.tparlayreset.Size = New System.Drawing.Size(82, 25)
        Me.tparlayreset.TabIndex = 2
        Me.tparlayreset.Value = 2
        '
        'LabelX45
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX45.Location = New System.Drawing.Point(493, 3)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(104, 32)
        Me.LabelX45.TabIndex = 348
        Me.LabelX45.Text = "Reset Limit"
        '
        'LabelX46
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX46.Location = New System.Drawing.Point(243, 3)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(114, 32)
        Me.LabelX46.TabIndex = 347
        Me.LabelX46.Text = "Percent % to Bet"
        '
        'tparlaypercent
        '
        Me.tparlaypercent.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tparlaypercent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tparlaypercent.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tparlaypercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaypercent.Increment = 0.1R
        Me.tparlaypercent.Location = New System.Drawing.Point(365, 5)
        Me.tparlaypercent.Margin = New System.Windows.Forms.Padding(5)
        Me.tparlaypercent.MaxValue = 100
        Me.tparlaypercent.MinValue = 0.1R
        Me.tparlaypercent.Name = "tparlaypercent"
        Me.tparlaypercent.ShowUpDown = True
        Me.tparlaypercent.Size = New System.Drawing.Size(80, 25)
        Me.tparlaypercent.TabIndex = 1
        Me.tparlaypercent.Value = 1.0R
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "Parlay"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.Panel17)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel9.TabIndex = 0
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem9
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.TableLayoutPanel16)
        Me.Panel17.Controls.Add(Me.reverselabouchere)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(722, 321)
        Me.Panel17.TabIndex = 2
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.labstartbankl, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX59, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.labolow, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX58, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.labohigh, 1, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX56, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.labstoploss, 1, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX57, 0, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(194, 55)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 4
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(236, 174)
        Me.TableLayoutPanel16.TabIndex = 374
        '
        'labstartbankl
        '
        Me.labstartbankl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.labstartbankl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labstartbankl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.labstartbankl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labstartbankl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labstartbankl.Increment = 0.01R
        Me.labstartbankl.Location = New System.Drawing.Point(146, 10)
        Me.labstartbankl.Margin = New System.Windows.Forms.Padding(10)
        Me.labstartbankl.MaxValue = 100000000
        Me.labstartbankl.MinValue = 10
        Me.labstartbankl.Name = "labstartbankl"
        Me.labstartbankl.Size = New System.Drawing.Size(80, 25)
        Me.labstartbankl.TabIndex = 0
        Me.labstartbankl.Value = 100.0R
        '
        'LabelX59
        '
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX59.Location = New System.Drawing.Point(3, 132)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(130, 39)
        Me.LabelX59.TabIndex = 373
        Me.LabelX59.Text = "Max Units to Bet"
        '
        'labolow
        '
        Me.labolow.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.labolow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labolow.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.labolow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labolow.Location = New System.Drawing.Point(146, 53)
        Me.labolow.Margin = New System.Windows.Forms.Padding(10)
        Me.labolow.MaxValue = 10000
        Me.labolow.MinValue = 0
        Me.labolow.Name = "labolow"
        Me.labolow.ShowUpDown = True
        Me.labolow.Size = New System.Drawing.Size(80, 25)
        Me.labolow.TabIndex = 1
        '
        'LabelX58
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX58.Location = New System.Drawing.Point(3, 89)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(130, 37)
        Me.LabelX58.TabIndex = 372
        Me.LabelX58.Text = "Highest Unit"
        '
        'labohigh
        '
        Me.labohigh.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.labohigh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labohigh.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.labohigh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labohigh.Location = New System.Drawing.Point(146, 96)
        Me.labohigh.Margin = New System.Windows.Forms.Padding(10)
        Me.labohigh.MaxValue = 1000
        Me.labohigh.MinValue = 1
        Me.labohigh.Name = "labohigh"
        Me.labohigh.ShowUpDown = True
        Me.labohigh.Size = New System.Drawing.Size(80, 25)
        Me.labohigh.TabIndex = 2
        Me.labohigh.Value = 1
        '
        'LabelX56
        '
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX56.Location = New System.Drawing.Point(3, 46)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(130, 37)
        Me.LabelX56.TabIndex = 368
        Me.LabelX56.Text = "Lowest Unit"
        '
        'labstoploss
        '
        Me.labstoploss.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.labstoploss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labstoploss.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.labstoploss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labstoploss.Location = New System.Drawing.Point(146, 139)
        Me.labstoploss.Margin = New System.Windows.Forms.Padding(10)
        Me.labstoploss.MaxValue = 100000
        Me.labstoploss.MinValue = 1
        Me.labstoploss.Name = "labstoploss"
        Me.labstoploss.ShowUpDown = True
        Me.labstoploss.Size = New System.Drawing.Size(80, 25)
        Me.labstoploss.TabIndex = 3
        Me.labstoploss.Value = 1
        '
        'LabelX57
        '
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX57.Location = New System.Drawing.Point(3, 3)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(130, 37)
        Me.LabelX57.TabIndex = 367
        Me.LabelX57.Text = "Start Bank"
        '
        'reverselabouchere
        '
        Me.reverselabouchere.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.reverselabouchere.Location = New System.Drawing.Point(194, 252)
        Me.reverselabouchere.Name = "reverselabouchere"
        Me.reverselabouchere.Size = New System.Drawing.Size(304, 23)
        Me.reverselabouchere.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.reverselabouchere.TabIndex = 4
        Me.reverselabouchere.Text = "Use Reverse Labouchere"
        '
        'SuperTabItem9
        '
        Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem9.GlobalItem = False
        Me.SuperTabItem9.Name = "SuperTabItem9"
        Me.SuperTabItem9.Text = "Labouchere"
        '
        'SuperTabControlPanel30
        '
        Me.SuperTabControlPanel30.Controls.Add(Me.Panel45)
        Me.SuperTabControlPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel30.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel30.Name = "SuperTabControlPanel30"
        Me.SuperTabControlPanel30.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel30.TabIndex = 0
        Me.SuperTabControlPanel30.TabItem = Me.SuperTabItem24
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.Controls.Add(Me.protargetperv)
        Me.Panel45.Controls.Add(Me.useprotargetv)
        Me.Panel45.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel45.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel45.Controls.Add(Me.PanelEx25)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel45.Location = New System.Drawing.Point(0, 0)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(722, 321)
        Me.Panel45.TabIndex = 3
        '
        'protargetperv
        '
        Me.protargetperv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.protargetperv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.protargetperv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.protargetperv.Increment = 0.05R
        Me.protargetperv.Location = New System.Drawing.Point(524, 292)
        Me.protargetperv.Margin = New System.Windows.Forms.Padding(10)
        Me.protargetperv.MaxValue = 1000
        Me.protargetperv.MinValue = 0.05R
        Me.protargetperv.Name = "protargetperv"
        Me.protargetperv.ShowUpDown = True
        Me.protargetperv.Size = New System.Drawing.Size(80, 25)
        Me.protargetperv.TabIndex = 371
        Me.protargetperv.Value = 2.0R
        '
        'useprotargetv
        '
        Me.useprotargetv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useprotargetv.Location = New System.Drawing.Point(97, 292)
        Me.useprotargetv.Margin = New System.Windows.Forms.Padding(10)
        Me.useprotargetv.Name = "useprotargetv"
        Me.useprotargetv.Size = New System.Drawing.Size(407, 25)
        Me.useprotargetv.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.useprotargetv.TabIndex = 370
        Me.useprotargetv.Text = "Optional Target Reset if % of the Series Start Total is Hit"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.proratchet, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.prointcheck, 0, 1)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(87, 192)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(449, 89)
        Me.TableLayoutPanel9.TabIndex = 366
        '
        'proratchet
        '
        Me.proratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.proratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.proratchet.Location = New System.Drawing.Point(10, 10)
        Me.proratchet.Margin = New System.Windows.Forms.Padding(10)
        Me.proratchet.Name = "proratchet"
        Me.proratchet.Size = New System.Drawing.Size(429, 24)
        Me.proratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.proratchet.TabIndex = 7
        Me.proratchet.Text = "Link Initial Stake to Each Series to % of the Cumulative Profit"
        '
        'prointcheck
        '
        Me.prointcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prointcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prointcheck.Location = New System.Drawing.Point(10, 54)
        Me.prointcheck.Margin = New System.Windows.Forms.Padding(10)
        Me.prointcheck.Name = "prointcheck"
        Me.prointcheck.Size = New System.Drawing.Size(429, 25)
        Me.prointcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.prointcheck.TabIndex = 8
        Me.prointcheck.Text = "Use Integer Part Only for Calculated Stake"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 5
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.lprodivisor, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.prostartbank, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX50, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX49, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.propercenttobet, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX48, 0, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(87, 2)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(527, 81)
        Me.TableLayoutPanel7.TabIndex = 365
        '
        'lprodivisor
        '
        Me.lprodivisor.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lprodivisor.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lprodivisor.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lprodivisor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lprodivisor.Increment = 0.1R
        Me.lprodivisor.Location = New System.Drawing.Point(133, 50)
        Me.lprodivisor.Margin = New System.Windows.Forms.Padding(10)
        Me.lprodivisor.MaxValue = 50
        Me.lprodivisor.MinValue = 1
        Me.lprodivisor.Name = "lprodivisor"
        Me.lprodivisor.ShowUpDown = True
        Me.lprodivisor.Size = New System.Drawing.Size(80, 25)
        Me.lprodivisor.TabIndex = 370
        Me.lprodivisor.Value = 2.0R
        '
        'prostartbank
        '
        Me.prostartbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.prostartbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prostartbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.prostartbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostartbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prostartbank.Increment = 0.01R
        Me.prostartbank.Location = New System.Drawing.Point(133, 10)
        Me.prostartbank.Margin = New System.Windows.Forms.Padding(10)
        Me.prostartbank.MaxValue = 100000000
        Me.prostartbank.MinValue = 10
        Me.prostartbank.Name = "prostartbank"
        Me.prostartbank.Size = New System.Drawing.Size(80, 25)
        Me.prostartbank.TabIndex = 0
        Me.prostartbank.Value = 100.0R
        '
        'LabelX50
        '
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX50.Location = New System.Drawing.Point(3, 3)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(117, 34)
        Me.LabelX50.TabIndex = 353
        Me.LabelX50.Text = "Start Bank"
        '
        'LabelX49
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX49.Location = New System.Drawing.Point(306, 3)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(117, 34)
        Me.LabelX49.TabIndex = 354
        Me.LabelX49.Text = "Percent % to Bet"
        '
        'propercenttobet
        '
        Me.propercenttobet.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.propercenttobet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.propercenttobet.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.propercenttobet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.propercenttobet.Increment = 0.1R
        Me.propercenttobet.Location = New System.Drawing.Point(436, 10)
        Me.propercenttobet.Margin = New System.Windows.Forms.Padding(10)
        Me.propercenttobet.MaxValue = 100
        Me.propercenttobet.MinValue = 0.1R
        Me.propercenttobet.Name = "propercenttobet"
        Me.propercenttobet.ShowUpDown = True
        Me.propercenttobet.Size = New System.Drawing.Size(81, 25)
        Me.propercenttobet.TabIndex = 1
        Me.propercenttobet.Value = 0.1R
        '
        'LabelX48
        '
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX48.Location = New System.Drawing.Point(3, 43)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(117, 35)
        Me.LabelX48.TabIndex = 355
        Me.LabelX48.Text = "Divisor"
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx25.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Location = New System.Drawing.Point(87, 91)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx25.Size = New System.Drawing.Size(527, 95)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 361
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.prostoplossvalue2, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.prostopswitch1, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.prostoplossvalue, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.prostopswitch2, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(521, 89)
        Me.TableLayoutPanel8.TabIndex = 366
        '
        'prostoplossvalue2
        '
        Me.prostoplossvalue2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.prostoplossvalue2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prostoplossvalue2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.prostoplossvalue2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostoplossvalue2.Increment = 0.1R
        Me.prostoplossvalue2.Location = New System.Drawing.Point(431, 54)
        Me.prostoplossvalue2.Margin = New System.Windows.Forms.Padding(10)
        Me.prostoplossvalue2.MaxValue = 100000
        Me.prostoplossvalue2.MinValue = 1
        Me.prostoplossvalue2.Name = "prostoplossvalue2"
        Me.prostoplossvalue2.ShowUpDown = True
        Me.prostoplossvalue2.Size = New System.Drawing.Size(80, 25)
        Me.prostoplossvalue2.TabIndex = 6
        Me.prostoplossvalue2.Value = 1.0R
        '
        'prostopswitch1
        '
        Me.prostopswitch1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prostopswitch1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.prostopswitch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostopswitch1.Location = New System.Drawing.Point(3, 3)
        Me.prostopswitch1.Name = "prostopswitch1"
        Me.prostopswitch1.Size = New System.Drawing.Size(415, 38)
        Me.prostopswitch1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.prostopswitch1.TabIndex = 3
        Me.prostopswitch1.Text = "Fixed Target Stop Loss"
        '
        'prostoplossvalue
        '
        Me.prostoplossvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.prostoplossvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prostoplossvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.prostoplossvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostoplossvalue.Increment = 0.5R
        Me.prostoplossvalue.Location = New System.Drawing.Point(431, 10)
        Me.prostoplossvalue.Margin = New System.Windows.Forms.Padding(10)
        Me.prostoplossvalue.MaxValue = 100000
        Me.prostoplossvalue.MinValue = 1
        Me.prostoplossvalue.Name = "prostoplossvalue"
        Me.prostoplossvalue.ShowUpDown = True
        Me.prostoplossvalue.Size = New System.Drawing.Size(80, 25)
        Me.prostoplossvalue.TabIndex = 4
        Me.prostoplossvalue.Value = 1.0R
        '
        'prostopswitch2
        '
        Me.prostopswitch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prostopswitch2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.prostopswitch2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostopswitch2.Location = New System.Drawing.Point(3, 47)
        Me.prostopswitch2.Name = "prostopswitch2"
        Me.prostopswitch2.Size = New System.Drawing.Size(415, 39)
        Me.prostopswitch2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.prostopswitch2.TabIndex = 5
        Me.prostopswitch2.Text = "Dynamic Target Stoploss set as % of Cumulative Total"
        '
        'SuperTabItem24
        '
        Me.SuperTabItem24.AttachedControl = Me.SuperTabControlPanel30
        Me.SuperTabItem24.GlobalItem = False
        Me.SuperTabItem24.Name = "SuperTabItem24"
        Me.SuperTabItem24.Text = "Pro"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.Panel14)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.advfixedlb)
        Me.Panel14.Controls.Add(Me.TableLayoutPanel12)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(722, 321)
        Me.Panel14.TabIndex = 2
        '
        'advfixedlb
        '
        Me.advfixedlb.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.advfixedlb.Location = New System.Drawing.Point(177, 219)
        Me.advfixedlb.Name = "advfixedlb"
        Me.advfixedlb.Size = New System.Drawing.Size(393, 23)
        Me.advfixedlb.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.advfixedlb.TabIndex = 2
        Me.advfixedlb.Text = "Re-Calculate the stake at the start of every new day"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.advfixedstart, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX43, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelX44, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.advfixedper, 1, 1)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(178, 114)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(268, 82)
        Me.TableLayoutPanel12.TabIndex = 344
        '
        'advfixedstart
        '
        Me.advfixedstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.advfixedstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.advfixedstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.advfixedstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advfixedstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advfixedstart.Increment = 0.01R
        Me.advfixedstart.Location = New System.Drawing.Point(178, 10)
        Me.advfixedstart.Margin = New System.Windows.Forms.Padding(10)
        Me.advfixedstart.MaxValue = 100000000
        Me.advfixedstart.MinValue = 10
        Me.advfixedstart.Name = "advfixedstart"
        Me.advfixedstart.Size = New System.Drawing.Size(80, 25)
        Me.advfixedstart.TabIndex = 0
        Me.advfixedstart.Value = 100.0R
        '
        'LabelX43
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX43.Location = New System.Drawing.Point(3, 3)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(162, 35)
        Me.LabelX43.TabIndex = 339
        Me.LabelX43.Text = "Start Bank"
        '
        'LabelX44
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX44.Location = New System.Drawing.Point(3, 44)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(162, 35)
        Me.LabelX44.TabIndex = 340
        Me.LabelX44.Text = "% Bank as Target"
        '
        'advfixedper
        '
        Me.advfixedper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.advfixedper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.advfixedper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.advfixedper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advfixedper.Increment = 0.1R
        Me.advfixedper.Location = New System.Drawing.Point(178, 51)
        Me.advfixedper.Margin = New System.Windows.Forms.Padding(10)
        Me.advfixedper.MaxValue = 100
        Me.advfixedper.MinValue = 0.1R
        Me.advfixedper.Name = "advfixedper"
        Me.advfixedper.ShowUpDown = True
        Me.advfixedper.Size = New System.Drawing.Size(80, 25)
        Me.advfixedper.TabIndex = 1
        Me.advfixedper.Value = 1.0R
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Text = "Fixed"
        '
        'SuperTabControlPanel39
        '
        Me.SuperTabControlPanel39.Controls.Add(Me.Panel41)
        Me.SuperTabControlPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel39.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel39.Name = "SuperTabControlPanel39"
        Me.SuperTabControlPanel39.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel39.TabIndex = 0
        Me.SuperTabControlPanel39.TabItem = Me.SuperTabItem39
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.Controls.Add(Me.PanelEx5)
        Me.Panel41.Controls.Add(Me.TableLayoutPanel70)
        Me.Panel41.Controls.Add(Me.TableLayoutPanel71)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(722, 321)
        Me.Panel41.TabIndex = 5
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx5.Controls.Add(Me.TableLayoutPanel85)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(12, 223)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx5.Size = New System.Drawing.Size(699, 95)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 369
        '
        'TableLayoutPanel85
        '
        Me.TableLayoutPanel85.ColumnCount = 1
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.Controls.Add(Me.layperrectype1c, 0, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.layperrectype2c, 0, 1)
        Me.TableLayoutPanel85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel85.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        Me.TableLayoutPanel85.RowCount = 2
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel85.Size = New System.Drawing.Size(693, 89)
        Me.TableLayoutPanel85.TabIndex = 366
        '
        'layperrectype1c
        '
        Me.layperrectype1c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layperrectype1c.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.layperrectype1c.Checked = True
        Me.layperrectype1c.CheckState = System.Windows.Forms.CheckState.Checked
        Me.layperrectype1c.CheckValue = "Y"
        Me.layperrectype1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperrectype1c.Location = New System.Drawing.Point(3, 3)
        Me.layperrectype1c.Name = "layperrectype1c"
        Me.layperrectype1c.Size = New System.Drawing.Size(687, 38)
        Me.layperrectype1c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layperrectype1c.TabIndex = 3
        Me.layperrectype1c.Text = "Use Liability when calculating stakes when in a Recovery Cycle  (Will only recover" &
    " series deficit if average odds <= 2)."
        '
        'layperrectype2c
        '
        Me.layperrectype2c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layperrectype2c.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.layperrectype2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperrectype2c.Location = New System.Drawing.Point(3, 47)
        Me.layperrectype2c.Name = "layperrectype2c"
        Me.layperrectype2c.Size = New System.Drawing.Size(687, 39)
        Me.layperrectype2c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layperrectype2c.TabIndex = 5
        Me.layperrectype2c.Text = "Use normal stakes (No Liability) when in a Recovery Cycle.(Will recover series los" &
    "s however no Limit on indvidual bet liability)."
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.ColumnCount = 1
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.layrecoverystakeliab, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.layrecoverytreatlosscliab, 0, 3)
        Me.TableLayoutPanel70.Controls.Add(Me.layrecoverycomliab, 0, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.layrecoverylinkliab, 0, 1)
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(375, 17)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 4
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(334, 197)
        Me.TableLayoutPanel70.TabIndex = 33
        '
        'layrecoverystakeliab
        '
        Me.layrecoverystakeliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layrecoverystakeliab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layrecoverystakeliab.Location = New System.Drawing.Point(5, 5)
        Me.layrecoverystakeliab.Margin = New System.Windows.Forms.Padding(5)
        Me.layrecoverystakeliab.Name = "layrecoverystakeliab"
        Me.layrecoverystakeliab.Size = New System.Drawing.Size(324, 39)
        Me.layrecoverystakeliab.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.layrecoverystakeliab.TabIndex = 5
        Me.layrecoverystakeliab.Text = "Recover Initial Stake For Every Bet"
    End Sub

End Class
