Partial Class appsettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TableLayoutPanel4.Controls.Add(Me.daytargetvalue, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(8, 100)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(367, 48)
        Me.TableLayoutPanel4.TabIndex = 405
        '
        'useglobaltargetcheck
        '
        Me.useglobaltargetcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useglobaltargetcheck.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.useglobaltargetcheck.BackgroundStyle.WordWrap = True
        Me.useglobaltargetcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.useglobaltargetcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.useglobaltargetcheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useglobaltargetcheck.Location = New System.Drawing.Point(3, 3)
        Me.useglobaltargetcheck.Name = "useglobaltargetcheck"
        Me.useglobaltargetcheck.Size = New System.Drawing.Size(261, 42)
        Me.useglobaltargetcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.useglobaltargetcheck.TabIndex = 76
        Me.useglobaltargetcheck.Text = "Use Global Target - Fixed"
        '
        'daytargetvalue
        '
        Me.daytargetvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.daytargetvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daytargetvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.daytargetvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daytargetvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daytargetvalue.Increment = 0.5R
        Me.daytargetvalue.Location = New System.Drawing.Point(270, 10)
        Me.daytargetvalue.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.daytargetvalue.MaxValue = 9999999.0R
        Me.daytargetvalue.MinValue = 0.5R
        Me.daytargetvalue.Name = "daytargetvalue"
        Me.daytargetvalue.ShowUpDown = True
        Me.daytargetvalue.Size = New System.Drawing.Size(94, 26)
        Me.daytargetvalue.TabIndex = 380
        Me.daytargetvalue.Value = 0.5R
        '
        'SideNavPanel4
        '
        Me.SideNavPanel4.BackColor = System.Drawing.Color.White
        Me.SideNavPanel4.Controls.Add(Me.Panel1)
        Me.SideNavPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel4.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel4.Name = "SideNavPanel4"
        Me.SideNavPanel4.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel4.TabIndex = 30
        Me.SideNavPanel4.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelX15)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel1.Controls.Add(Me.LabelX10)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.daily1check)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(599, 476)
        Me.Panel1.TabIndex = 0
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(24, 15)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(550, 50)
        Me.LabelX15.TabIndex = 0
        Me.LabelX15.Text = "Refresh the Gruss Betting Assistant markets automatically, up to twice a day, at the UK times set below."
        Me.LabelX15.WordWrap = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.grusshours2, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.grussminutes2, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX5, 1, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(250, 170)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(115, 40)
        Me.TableLayoutPanel10.TabIndex = 20
        '
        'grusshours2
        '
        Me.grusshours2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grusshours2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grusshours2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grusshours2.DisplayFormat = "D2"
        Me.grusshours2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grusshours2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grusshours2.Location = New System.Drawing.Point(3, 3)
        Me.grusshours2.MaxValue = 23
        Me.grusshours2.MinValue = 0
        Me.grusshours2.Name = "grusshours2"
        Me.grusshours2.ShowUpDown = True
        Me.grusshours2.Size = New System.Drawing.Size(46, 32)
        Me.grusshours2.TabIndex = 21
        '
        'grussminutes2
        '
        Me.grussminutes2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grussminutes2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grussminutes2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grussminutes2.DisplayFormat = "D2"
        Me.grussminutes2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grussminutes2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grussminutes2.Location = New System.Drawing.Point(65, 3)
        Me.grussminutes2.MaxValue = 59
        Me.grussminutes2.MinValue = 0
        Me.grussminutes2.Name = "grussminutes2"
        Me.grussminutes2.ShowUpDown = True
        Me.grussminutes2.Size = New System.Drawing.Size(47, 32)
        Me.grussminutes2.TabIndex = 22
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(55, 3)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(4, 34)
        Me.LabelX5.TabIndex = 23
        Me.LabelX5.Text = ":"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(24, 178)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(220, 23)
        Me.LabelX10.TabIndex = 25
        Me.LabelX10.Text = "Refresh 2 Time (UK) :"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.grusshours, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.grussminutes, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX9, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(250, 120)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(115, 40)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'grusshours
        '
        Me.grusshours.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grusshours.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grusshours.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grusshours.DisplayFormat = "D2"
        Me.grusshours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grusshours.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grusshours.Location = New System.Drawing.Point(3, 3)
        Me.grusshours.MaxValue = 23
        Me.grusshours.MinValue = 0
        Me.grusshours.Name = "grusshours"
        Me.grusshours.ShowUpDown = True
        Me.grusshours.Size = New System.Drawing.Size(46, 32)
        Me.grusshours.TabIndex = 11
        '
        'grussminutes
        '
        Me.grussminutes.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grussminutes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grussminutes.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grussminutes.DisplayFormat = "D2"
        Me.grussminutes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grussminutes.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grussminutes.Location = New System.Drawing.Point(65, 3)
        Me.grussminutes.MaxValue = 59
        Me.grussminutes.MinValue = 0
        Me.grussminutes.Name = "grussminutes"
        Me.grussminutes.ShowUpDown = True
        Me.grussminutes.Size = New System.Drawing.Size(47, 32)
        Me.grussminutes.TabIndex = 12
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(55, 3)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(4, 34)
        Me.LabelX9.TabIndex = 13
        Me.LabelX9.Text = ":"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(24, 128)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(220, 23)
        Me.LabelX8.TabIndex = 15
        Me.LabelX8.Text = "Refresh 1 Time (UK) :"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(24, 225)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(550, 23)
        Me.LabelX3.TabIndex = 30
        Me.LabelX3.Text = "LANTAVAN must be connected to Gruss for a scheduled refresh to run."
        '
        'daily1check
        '
        Me.daily1check.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daily1check.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.daily1check.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daily1check.Location = New System.Drawing.Point(24, 80)
        Me.daily1check.Name = "daily1check"
        Me.daily1check.Size = New System.Drawing.Size(300, 23)
        Me.daily1check.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.daily1check.TabIndex = 5
        Me.daily1check.Text = "Use Daily Gruss Refresh"
        '
        'SideNavPanel16
        '
        Me.SideNavPanel16.BackColor = System.Drawing.Color.White
        Me.SideNavPanel16.Controls.Add(Me.TableLayoutPanel40)
        Me.SideNavPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel16.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel16.Name = "SideNavPanel16"
        Me.SideNavPanel16.Padding = New System.Windows.Forms.Padding(5)
        Me.SideNavPanel16.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel16.TabIndex = 31
        Me.SideNavPanel16.Visible = False
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.ColumnCount = 3
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.Panel14, 1, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PanelEx65, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PanelEx66, 0, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PanelEx67, 2, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PanelEx68, 1, 2)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 3
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(589, 466)
        Me.TableLayoutPanel40.TabIndex = 657
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Label8)
        Me.Panel14.Controls.Add(Me.TableLayoutPanel41)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(1, 25)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel14.Size = New System.Drawing.Size(587, 440)
        Me.Panel14.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(540, 40)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Prices for the Steamers / Drifters stats are recorded from the earliest time before the off, at the refresh rate below."
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.ColumnCount = 2
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX44, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.autorefreshv, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX46, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.autoearlyv, 1, 1)
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(20, 70)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 2
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(480, 80)
        Me.TableLayoutPanel41.TabIndex = 1
        '
        'LabelX44
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX44.Location = New System.Drawing.Point(3, 3)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(374, 34)
        Me.LabelX44.TabIndex = 0
        Me.LabelX44.Text = "Refresh Rate for Data Collection (Seconds) :"
        '
        'autorefreshv
        '
        Me.autorefreshv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autorefreshv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autorefreshv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autorefreshv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autorefreshv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autorefreshv.Location = New System.Drawing.Point(383, 3)
        Me.autorefreshv.MaxValue = 3600
        Me.autorefreshv.MinValue = 1
        Me.autorefreshv.Name = "autorefreshv"
        Me.autorefreshv.ShowUpDown = True
        Me.autorefreshv.Size = New System.Drawing.Size(94, 32)
        Me.autorefreshv.TabIndex = 1
        Me.autorefreshv.Value = 10
        '
        'LabelX46
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX46.Location = New System.Drawing.Point(3, 43)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(374, 34)
        Me.LabelX46.TabIndex = 2
        Me.LabelX46.Text = "Earliest Time to Start Recording (Seconds) :"
        '
        'autoearlyv
        '
        Me.autoearlyv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autoearlyv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autoearlyv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autoearlyv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoearlyv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoearlyv.Location = New System.Drawing.Point(383, 43)
        Me.autoearlyv.MaxValue = 86400
        Me.autoearlyv.MinValue = 0
        Me.autoearlyv.Name = "autoearlyv"
        Me.autoearlyv.ShowUpDown = True
        Me.autoearlyv.Size = New System.Drawing.Size(94, 32)
        Me.autoearlyv.TabIndex = 3
        Me.autoearlyv.Value = 600
        '
        'PanelEx65
        '
        Me.PanelEx65.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx65.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel40.SetColumnSpan(Me.PanelEx65, 3)
        Me.PanelEx65.Controls.Add(Me.TableLayoutPanel42)
        Me.PanelEx65.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx65.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx65.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx65.Name = "PanelEx65"
        Me.PanelEx65.Size = New System.Drawing.Size(589, 25)
        Me.PanelEx65.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx65.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx65.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx65.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx65.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx65.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx65.Style.GradientAngle = 90
        Me.PanelEx65.TabIndex = 0
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 1
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX47, 0, 0)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(589, 25)
        Me.TableLayoutPanel42.TabIndex = 137
        '
        'LabelX47
        '
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX47.Location = New System.Drawing.Point(0, 0)
        Me.LabelX47.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(589, 25)
        Me.LabelX47.TabIndex = 0
        Me.LabelX47.Text = "Steamers / Drifters Settings"
        Me.LabelX47.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx66
        '
        Me.PanelEx66.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx66.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx66.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx66.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx66.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx66.Name = "PanelEx66"
        Me.PanelEx66.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx66.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx66.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx66.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx66.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx66.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx66.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx66.Style.GradientAngle = 90
        Me.PanelEx66.TabIndex = 1
        '
        'PanelEx67
        '
        Me.PanelEx67.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx67.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx67.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx67.Location = New System.Drawing.Point(588, 25)
        Me.PanelEx67.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx67.Name = "PanelEx67"
        Me.PanelEx67.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx67.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx67.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx67.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx67.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx67.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx67.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx67.Style.GradientAngle = 90
        Me.PanelEx67.TabIndex = 2
        '
        'PanelEx68
        '
        Me.PanelEx68.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx68.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx68.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx68.Location = New System.Drawing.Point(1, 465)
        Me.PanelEx68.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx68.Name = "PanelEx68"
        Me.PanelEx68.Size = New System.Drawing.Size(587, 1)
        Me.PanelEx68.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx68.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx68.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx68.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx68.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx68.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx68.Style.GradientAngle = 90
        Me.PanelEx68.TabIndex = 3
        '
        'SideNavPanel12
        '
        Me.SideNavPanel12.Controls.Add(Me.SideNavPanel13)
        Me.SideNavPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel12.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel12.Name = "SideNavPanel12"
        Me.SideNavPanel12.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel12.TabIndex = 32
        Me.SideNavPanel12.Visible = False
        '
        'SideNavPanel13
        '
        Me.SideNavPanel13.BackColor = System.Drawing.Color.White
        Me.SideNavPanel13.Controls.Add(Me.TableLayoutPanel29)
        Me.SideNavPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel13.Location = New System.Drawing.Point(0, 0)
        Me.SideNavPanel13.Name = "SideNavPanel13"
        Me.SideNavPanel13.Padding = New System.Windows.Forms.Padding(5)
        Me.SideNavPanel13.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel13.TabIndex = 22
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 3
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.Panel12, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PanelEx43, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.PanelEx48, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PanelEx49, 2, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PanelEx50, 1, 2)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 3
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(589, 466)
        Me.TableLayoutPanel29.TabIndex = 657
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.TableLayoutPanel30)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 25)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel12.Size = New System.Drawing.Size(587, 440)
        Me.Panel12.TabIndex = 0
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.oneclickc3, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.oneclickc1, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.oneclickc2, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.PictureBox1, 0, 3)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 4
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(577, 430)
        Me.TableLayoutPanel30.TabIndex = 0
        '
        'oneclickc3
        '
        Me.oneclickc3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oneclickc3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.oneclickc3.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.oneclickc3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclickc3.Location = New System.Drawing.Point(3, 73)
        Me.oneclickc3.Name = "oneclickc3"
        Me.oneclickc3.Size = New System.Drawing.Size(571, 29)
        Me.oneclickc3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.oneclickc3.TabIndex = 2
        Me.oneclickc3.Text = "Add to User Input Selections (WITH Conditions) straight away"
        '
        'oneclickc1
        '
        Me.oneclickc1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oneclickc1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.oneclickc1.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.oneclickc1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclickc1.Location = New System.Drawing.Point(3, 3)
        Me.oneclickc1.Name = "oneclickc1"
        Me.oneclickc1.Size = New System.Drawing.Size(571, 29)
        Me.oneclickc1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.oneclickc1.TabIndex = 0
        Me.oneclickc1.Text = "Ask before adding the selection to the system"
        '
        'oneclickc2
        '
        Me.oneclickc2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oneclickc2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.oneclickc2.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.oneclickc2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclickc2.Location = New System.Drawing.Point(3, 38)
        Me.oneclickc2.Name = "oneclickc2"
        Me.oneclickc2.Size = New System.Drawing.Size(571, 29)
        Me.oneclickc2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.oneclickc2.TabIndex = 1
        Me.oneclickc2.Text = "Add to User Input Selections (No Conditions) straight away"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 108)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(571, 319)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PanelEx43
        '
        Me.PanelEx43.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx43.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel29.SetColumnSpan(Me.PanelEx43, 3)
        Me.PanelEx43.Controls.Add(Me.TableLayoutPanel31)
        Me.PanelEx43.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx43.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx43.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx43.Name = "PanelEx43"
        Me.PanelEx43.Size = New System.Drawing.Size(589, 25)
        Me.PanelEx43.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx43.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx43.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx43.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx43.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx43.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx43.Style.GradientAngle = 90
        Me.PanelEx43.TabIndex = 0
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 1
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX43, 0, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(589, 25)
        Me.TableLayoutPanel31.TabIndex = 137
        '
        'LabelX43
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX43.Location = New System.Drawing.Point(0, 0)
        Me.LabelX43.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(589, 25)
        Me.LabelX43.TabIndex = 0
        Me.LabelX43.Text = "One Click Settings - Clicking a System Cell in the Market Grid"
        Me.LabelX43.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx48
        '
        Me.PanelEx48.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx48.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx48.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx48.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx48.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx48.Name = "PanelEx48"
        Me.PanelEx48.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx48.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx48.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx48.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx48.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx48.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx48.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx48.Style.GradientAngle = 90
        Me.PanelEx48.TabIndex = 1
        '
        'PanelEx49
        '
        Me.PanelEx49.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx49.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx49.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx49.Location = New System.Drawing.Point(588, 25)
        Me.PanelEx49.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx49.Name = "PanelEx49"
        Me.PanelEx49.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx49.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx49.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx49.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx49.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx49.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx49.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx49.Style.GradientAngle = 90
        Me.PanelEx49.TabIndex = 2
        '
        'PanelEx50
        '
        Me.PanelEx50.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx50.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx50.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx50.Location = New System.Drawing.Point(1, 465)
        Me.PanelEx50.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx50.Name = "PanelEx50"
        Me.PanelEx50.Size = New System.Drawing.Size(587, 1)
        Me.PanelEx50.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx50.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx50.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx50.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx50.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx50.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx50.Style.GradientAngle = 90
        Me.PanelEx50.TabIndex = 3
        '
        'SideNavPanel10
        '
        Me.SideNavPanel10.Controls.Add(Me.SideNavPanel11)
        Me.SideNavPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel10.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel10.Name = "SideNavPanel10"
        Me.SideNavPanel10.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel10.TabIndex = 33
        Me.SideNavPanel10.Visible = False
        '
        'SideNavPanel11
        '
        Me.SideNavPanel11.BackColor = System.Drawing.Color.White
        Me.SideNavPanel11.Controls.Add(Me.LabelX34)
        Me.SideNavPanel11.Controls.Add(Me.LabelX24)
        Me.SideNavPanel11.Controls.Add(Me.TableLayoutPanel26)
        Me.SideNavPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel11.Location = New System.Drawing.Point(0, 0)
        Me.SideNavPanel11.Name = "SideNavPanel11"
        Me.SideNavPanel11.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel11.TabIndex = 22
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.Location = New System.Drawing.Point(15, 195)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(568, 45)
        Me.LabelX34.TabIndex = 1
        Me.LabelX34.Text = "True BSP places Betfair SP bets with no price limit. When unticked, SP bets are placed with the limit price."
        Me.LabelX34.WordWrap = True
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.Location = New System.Drawing.Point(15, 245)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(568, 45)
        Me.LabelX24.TabIndex = 2
        Me.LabelX24.Text = "The minimum BSP stakes shown above follow the currency of your Betfair account."
        Me.LabelX24.WordWrap = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.Panel11, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.PanelEx44, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.PanelEx45, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.PanelEx46, 2, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.PanelEx47, 1, 2)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(15, 15)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 3
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(568, 166)
        Me.TableLayoutPanel26.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.truebspc)
        Me.Panel11.Controls.Add(Me.TableLayoutPanel28)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(1, 25)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(566, 140)
        Me.Panel11.TabIndex = 0
        '
        'truebspc
        '
        Me.truebspc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.truebspc.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.truebspc.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.truebspc.Location = New System.Drawing.Point(19, 15)
        Me.truebspc.Name = "truebspc"
        Me.truebspc.Size = New System.Drawing.Size(400, 23)
        Me.truebspc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.truebspc.TabIndex = 0
        Me.truebspc.Text = "Use True BSP (Betfair Only)"
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 3
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX31, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.lselect, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX29, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX28, 0, 1)
    End Sub

End Class
