Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Me.PanelEx181.Name = "PanelEx181"
        Me.PanelEx181.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx181.Size = New System.Drawing.Size(64, 19)
        Me.PanelEx181.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx181.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx181.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx181.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx181.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx181.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx181.Style.GradientAngle = 90
        Me.PanelEx181.TabIndex = 538
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX13.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(62, 17)
        Me.ButtonX13.Symbol = "57539"
        Me.ButtonX13.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX13.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX13.SymbolSize = 15.0!
        Me.ButtonX13.TabIndex = 480
        Me.ButtonX13.Text = "Edit"
        '
        'LabelX114
        '
        Me.LabelX114.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX114.ForeColor = System.Drawing.Color.White
        Me.LabelX114.Location = New System.Drawing.Point(3, 3)
        Me.LabelX114.Name = "LabelX114"
        Me.LabelX114.PaddingLeft = 5
        Me.LabelX114.Size = New System.Drawing.Size(441, 19)
        Me.LabelX114.TabIndex = 534
        Me.LabelX114.Text = "Steamers && Drifters - Refresh Time can be edited in LANTAVAN Global Settings"
        '
        'PanelEx161
        '
        Me.PanelEx161.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx161.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx161.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx161.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx161.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx161.Name = "PanelEx161"
        Me.PanelEx161.Size = New System.Drawing.Size(1, 85)
        Me.PanelEx161.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx161.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx161.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx161.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx161.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx161.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx161.Style.GradientAngle = 90
        Me.PanelEx161.TabIndex = 1
        '
        'PanelEx162
        '
        Me.PanelEx162.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx162.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx162.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx162.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx162.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx162.Name = "PanelEx162"
        Me.PanelEx162.Size = New System.Drawing.Size(1, 85)
        Me.PanelEx162.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx162.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx162.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx162.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx162.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx162.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx162.Style.GradientAngle = 90
        Me.PanelEx162.TabIndex = 2
        '
        'PanelEx163
        '
        Me.PanelEx163.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx163.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx163.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx163.Location = New System.Drawing.Point(1, 110)
        Me.PanelEx163.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx163.Name = "PanelEx163"
        Me.PanelEx163.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx163.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx163.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx163.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx163.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx163.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx163.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx163.Style.GradientAngle = 90
        Me.PanelEx163.TabIndex = 3
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel12
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Symbol = "57539"
        Me.SuperTabItem6.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem6.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem6.SymbolSize = 13.0!
        Me.SuperTabItem6.Text = "Steamers/Drifters"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.Panel55)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(547, 200)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem7
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.TableLayoutPanel80)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(0, 0)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel55.Size = New System.Drawing.Size(547, 200)
        Me.Panel55.TabIndex = 1
        '
        'TableLayoutPanel80
        '
        Me.TableLayoutPanel80.ColumnCount = 3
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel80.Controls.Add(Me.Panel56, 1, 1)
        Me.TableLayoutPanel80.Controls.Add(Me.PanelEx150, 0, 0)
        Me.TableLayoutPanel80.Controls.Add(Me.PanelEx151, 0, 1)
        Me.TableLayoutPanel80.Controls.Add(Me.PanelEx152, 2, 1)
        Me.TableLayoutPanel80.Controls.Add(Me.PanelEx153, 1, 2)
        Me.TableLayoutPanel80.Location = New System.Drawing.Point(81, 51)
        Me.TableLayoutPanel80.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel80.Name = "TableLayoutPanel80"
        Me.TableLayoutPanel80.RowCount = 3
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel80.Size = New System.Drawing.Size(374, 81)
        Me.TableLayoutPanel80.TabIndex = 520
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.White
        Me.Panel56.Controls.Add(Me.TableLayoutPanel81)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(1, 25)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(372, 55)
        Me.Panel56.TabIndex = 0
        '
        'TableLayoutPanel81
        '
        Me.TableLayoutPanel81.ColumnCount = 3
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel81.Controls.Add(Me.usertickv, 2, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.LabelX97, 0, 0)
        Me.TableLayoutPanel81.Location = New System.Drawing.Point(9, 5)
        Me.TableLayoutPanel81.Name = "TableLayoutPanel81"
        Me.TableLayoutPanel81.RowCount = 1
        Me.TableLayoutPanel81.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel81.Size = New System.Drawing.Size(353, 45)
        Me.TableLayoutPanel81.TabIndex = 528
        '
        'usertickv
        '
        '
        '
        '
        Me.usertickv.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.usertickv.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.usertickv.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.usertickv.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.usertickv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usertickv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usertickv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usertickv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usertickv.Location = New System.Drawing.Point(299, 10)
        Me.usertickv.Margin = New System.Windows.Forms.Padding(1, 10, 1, 5)
        Me.usertickv.MaxValue = 1000
        Me.usertickv.MinValue = 1
        Me.usertickv.Name = "usertickv"
        Me.usertickv.ShowUpDown = True
        Me.usertickv.Size = New System.Drawing.Size(53, 26)
        Me.usertickv.TabIndex = 514
        Me.usertickv.Value = 100
        '
        'LabelX97
        '
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX97.Location = New System.Drawing.Point(3, 3)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(282, 39)
        Me.LabelX97.TabIndex = 511
        Me.LabelX97.Text = "Tick Difference Must Be Less Than or Equal To "
        Me.LabelX97.WordWrap = True
        '
        'PanelEx150
        '
        Me.PanelEx150.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx150.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel80.SetColumnSpan(Me.PanelEx150, 3)
        Me.PanelEx150.Controls.Add(Me.LabelX98)
        Me.PanelEx150.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx150.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx150.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx150.Name = "PanelEx150"
        Me.PanelEx150.Size = New System.Drawing.Size(374, 25)
        Me.PanelEx150.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx150.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx150.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx150.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx150.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx150.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx150.Style.GradientAngle = 90
        Me.PanelEx150.TabIndex = 0
        '
        'LabelX98
        '
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX98.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX98.ForeColor = System.Drawing.Color.White
        Me.LabelX98.Location = New System.Drawing.Point(0, 0)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.PaddingLeft = 5
        Me.LabelX98.Size = New System.Drawing.Size(374, 25)
        Me.LabelX98.TabIndex = 0
        Me.LabelX98.Text = "Tick Difference Between Back && Lay Win Odds"
        '
        'PanelEx151
        '
        Me.PanelEx151.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx151.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx151.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx151.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx151.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx151.Name = "PanelEx151"
        Me.PanelEx151.Size = New System.Drawing.Size(1, 55)
        Me.PanelEx151.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx151.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx151.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx151.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx151.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx151.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx151.Style.GradientAngle = 90
        Me.PanelEx151.TabIndex = 1
        '
        'PanelEx152
        '
        Me.PanelEx152.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx152.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx152.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx152.Location = New System.Drawing.Point(373, 25)
        Me.PanelEx152.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx152.Name = "PanelEx152"
        Me.PanelEx152.Size = New System.Drawing.Size(1, 55)
        Me.PanelEx152.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx152.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx152.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx152.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx152.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx152.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx152.Style.GradientAngle = 90
        Me.PanelEx152.TabIndex = 2
        '
        'PanelEx153
        '
        Me.PanelEx153.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx153.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx153.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx153.Location = New System.Drawing.Point(1, 80)
        Me.PanelEx153.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx153.Name = "PanelEx153"
        Me.PanelEx153.Size = New System.Drawing.Size(372, 1)
        Me.PanelEx153.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx153.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx153.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx153.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx153.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx153.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx153.Style.GradientAngle = 90
        Me.PanelEx153.TabIndex = 3
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Symbol = ChrW(&HF0DC)
        Me.SuperTabItem7.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem7.SymbolSize = 14.0!
        Me.SuperTabItem7.Text = "Ticks"
        '
        'SuperTabControlPanel15
        '
        Me.SuperTabControlPanel15.Controls.Add(Me.Panel36)
        Me.SuperTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel15.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel15.Name = "SuperTabControlPanel15"
        Me.SuperTabControlPanel15.Size = New System.Drawing.Size(547, 200)
        Me.SuperTabControlPanel15.TabIndex = 3
        Me.SuperTabControlPanel15.TabItem = Me.SuperTabItem16
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TableLayoutPanel54)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel36.Size = New System.Drawing.Size(547, 200)
        Me.Panel36.TabIndex = 0
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.ColumnCount = 3
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.Panel41, 1, 1)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx111, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx112, 0, 1)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx113, 2, 1)
        Me.TableLayoutPanel54.Controls.Add(Me.PanelEx114, 1, 2)
        Me.TableLayoutPanel54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(15, 15)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 3
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(517, 170)
        Me.TableLayoutPanel54.TabIndex = 516
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.Controls.Add(Me.useramountmatchedcheck)
        Me.Panel41.Controls.Add(Me.TableLayoutPanel49)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(1, 25)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(515, 144)
        Me.Panel41.TabIndex = 0
        '
        'useramountmatchedcheck
        '
        Me.useramountmatchedcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useramountmatchedcheck.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.useramountmatchedcheck.BackgroundStyle.WordWrap = True
        Me.useramountmatchedcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.useramountmatchedcheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useramountmatchedcheck.Location = New System.Drawing.Point(49, 21)
        Me.useramountmatchedcheck.Name = "useramountmatchedcheck"
        Me.useramountmatchedcheck.Size = New System.Drawing.Size(224, 30)
        Me.useramountmatchedcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.useramountmatchedcheck.TabIndex = 68
        Me.useramountmatchedcheck.Text = "Use Amount Matched Filter"
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.ColumnCount = 2
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.useramountmatchedvalue, 1, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX62, 0, 0)
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(47, 61)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 1
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(411, 45)
        Me.TableLayoutPanel49.TabIndex = 0
        '
        'useramountmatchedvalue
        '
        '
        '
        '
        Me.useramountmatchedvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useramountmatchedvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.useramountmatchedvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.useramountmatchedvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useramountmatchedvalue.Increment = 100
        Me.useramountmatchedvalue.Location = New System.Drawing.Point(301, 10)
        Me.useramountmatchedvalue.Margin = New System.Windows.Forms.Padding(10)
        Me.useramountmatchedvalue.MaxValue = 1000000000
        Me.useramountmatchedvalue.MinValue = 100
        Me.useramountmatchedvalue.Name = "useramountmatchedvalue"
        Me.useramountmatchedvalue.ShowUpDown = True
        Me.useramountmatchedvalue.Size = New System.Drawing.Size(100, 26)
        Me.useramountmatchedvalue.TabIndex = 516
        Me.useramountmatchedvalue.Value = 100
        '
        'LabelX62
        '
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX62.Location = New System.Drawing.Point(3, 3)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(285, 39)
        Me.LabelX62.TabIndex = 69
        Me.LabelX62.Text = "Total Matched on Market is Greater Than"
        '
        'PanelEx111
        '
        Me.PanelEx111.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx111.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel54.SetColumnSpan(Me.PanelEx111, 3)
        Me.PanelEx111.Controls.Add(Me.LabelX68)
        Me.PanelEx111.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx111.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx111.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx111.Name = "PanelEx111"
        Me.PanelEx111.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx111.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx111.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx111.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx111.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx111.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx111.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx111.Style.GradientAngle = 90
        Me.PanelEx111.TabIndex = 0
        '
        'LabelX68
        '
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX68.ForeColor = System.Drawing.Color.White
        Me.LabelX68.Location = New System.Drawing.Point(0, 0)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.PaddingLeft = 5
        Me.LabelX68.Size = New System.Drawing.Size(517, 25)
        Me.LabelX68.TabIndex = 0
        Me.LabelX68.Text = "Amount Matched in the Win Market"
        '
        'PanelEx112
        '
        Me.PanelEx112.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx112.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx112.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx112.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx112.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx112.Name = "PanelEx112"
        Me.PanelEx112.Size = New System.Drawing.Size(1, 144)
        Me.PanelEx112.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx112.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx112.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx112.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx112.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx112.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx112.Style.GradientAngle = 90
        Me.PanelEx112.TabIndex = 1
        '
        'PanelEx113
        '
        Me.PanelEx113.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx113.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx113.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx113.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx113.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx113.Name = "PanelEx113"
        Me.PanelEx113.Size = New System.Drawing.Size(1, 144)
        Me.PanelEx113.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx113.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx113.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx113.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx113.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx113.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx113.Style.GradientAngle = 90
        Me.PanelEx113.TabIndex = 2
        '
        'PanelEx114
        '
        Me.PanelEx114.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx114.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx114.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx114.Location = New System.Drawing.Point(1, 169)
        Me.PanelEx114.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx114.Name = "PanelEx114"
        Me.PanelEx114.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx114.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx114.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx114.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx114.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx114.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx114.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx114.Style.GradientAngle = 90
        Me.PanelEx114.TabIndex = 3
        '
        'SuperTabItem16
        '
        Me.SuperTabItem16.AttachedControl = Me.SuperTabControlPanel15
        Me.SuperTabItem16.GlobalItem = False
        Me.SuperTabItem16.Name = "SuperTabItem16"
        Me.SuperTabItem16.Symbol = ChrW(&HF154)
        Me.SuperTabItem16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem16.SymbolSize = 14.0!
        Me.SuperTabItem16.Text = "Amount Matched"
        '
        'SuperTabControlPanel14
        '
        Me.SuperTabControlPanel14.Controls.Add(Me.Panel34)
        Me.SuperTabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel14.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel14.Name = "SuperTabControlPanel14"
        Me.SuperTabControlPanel14.Size = New System.Drawing.Size(547, 200)
        Me.SuperTabControlPanel14.TabIndex = 2
        Me.SuperTabControlPanel14.TabItem = Me.SuperTabItem15
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.TableLayoutPanel53)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel34.Size = New System.Drawing.Size(547, 200)
        Me.Panel34.TabIndex = 0
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.ColumnCount = 3
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.Panel40, 1, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.PanelEx107, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.PanelEx108, 0, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.PanelEx109, 2, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.PanelEx110, 1, 2)
        Me.TableLayoutPanel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(15, 15)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 3
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(517, 170)
        Me.TableLayoutPanel53.TabIndex = 516
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.White
        Me.Panel40.Controls.Add(Me.TableLayoutPanel56)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(1, 25)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(515, 144)
        Me.Panel40.TabIndex = 0
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.ColumnCount = 2
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel56.Controls.Add(Me.usermaxrunners, 1, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.userminrunners, 1, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.LabelX58, 0, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.LabelX59, 0, 0)
        Me.TableLayoutPanel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 2
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(515, 144)
        Me.TableLayoutPanel56.TabIndex = 517
        '
        'usermaxrunners
        '
        '
        '
        '
        Me.usermaxrunners.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usermaxrunners.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usermaxrunners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usermaxrunners.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usermaxrunners.Location = New System.Drawing.Point(440, 87)
        Me.usermaxrunners.Margin = New System.Windows.Forms.Padding(15)
        Me.usermaxrunners.MaxValue = 100
        Me.usermaxrunners.MinValue = 1
        Me.usermaxrunners.Name = "usermaxrunners"
        Me.usermaxrunners.ShowUpDown = True
        Me.usermaxrunners.Size = New System.Drawing.Size(60, 26)
        Me.usermaxrunners.TabIndex = 516
        Me.usermaxrunners.Value = 100
        '
        'userminrunners
        '
        '
        '
        '
        Me.userminrunners.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userminrunners.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userminrunners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userminrunners.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userminrunners.Location = New System.Drawing.Point(440, 15)
        Me.userminrunners.Margin = New System.Windows.Forms.Padding(15)
        Me.userminrunners.MaxValue = 100
        Me.userminrunners.MinValue = 1
        Me.userminrunners.Name = "userminrunners"
        Me.userminrunners.ShowUpDown = True
        Me.userminrunners.Size = New System.Drawing.Size(60, 26)
        Me.userminrunners.TabIndex = 515
        Me.userminrunners.Value = 1
        '
        'LabelX58
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX58.Location = New System.Drawing.Point(3, 75)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(419, 66)
        Me.LabelX58.TabIndex = 72
        Me.LabelX58.Text = "Number of Selections Must be Less Than or Equal To "
        Me.LabelX58.WordWrap = True
        '
        'LabelX59
        '
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX59.Location = New System.Drawing.Point(3, 3)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(419, 66)
        Me.LabelX59.TabIndex = 71
        Me.LabelX59.Text = "Number of Selections Must be Greater Than or Equal To "
        Me.LabelX59.WordWrap = True
        '
        'PanelEx107
        '
        Me.PanelEx107.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx107.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel53.SetColumnSpan(Me.PanelEx107, 3)
        Me.PanelEx107.Controls.Add(Me.LabelX67)
        Me.PanelEx107.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx107.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx107.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx107.Name = "PanelEx107"
        Me.PanelEx107.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx107.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx107.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx107.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx107.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx107.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx107.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx107.Style.GradientAngle = 90
        Me.PanelEx107.TabIndex = 0
        '
        'LabelX67
        '
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX67.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX67.ForeColor = System.Drawing.Color.White
        Me.LabelX67.Location = New System.Drawing.Point(0, 0)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.PaddingLeft = 5
        Me.LabelX67.Size = New System.Drawing.Size(517, 25)
        Me.LabelX67.TabIndex = 0
        Me.LabelX67.Text = "No. Of Runners in the Market - (Non Runners NOT Included)"
        '
        'PanelEx108
        '
        Me.PanelEx108.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx108.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx108.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx108.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx108.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx108.Name = "PanelEx108"
        Me.PanelEx108.Size = New System.Drawing.Size(1, 144)
        Me.PanelEx108.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx108.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx108.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx108.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx108.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx108.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx108.Style.GradientAngle = 90
        Me.PanelEx108.TabIndex = 1
        '
        'PanelEx109
        '
        Me.PanelEx109.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx109.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx109.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx109.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx109.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx109.Name = "PanelEx109"
        Me.PanelEx109.Size = New System.Drawing.Size(1, 144)
        Me.PanelEx109.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx109.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx109.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx109.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx109.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx109.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx109.Style.GradientAngle = 90
        Me.PanelEx109.TabIndex = 2
        '
        'PanelEx110
        '
        Me.PanelEx110.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx110.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx110.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx110.Location = New System.Drawing.Point(1, 169)
        Me.PanelEx110.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx110.Name = "PanelEx110"
        Me.PanelEx110.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx110.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx110.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx110.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx110.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx110.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx110.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx110.Style.GradientAngle = 90
        Me.PanelEx110.TabIndex = 3
        '
        'SuperTabItem15
        '
        Me.SuperTabItem15.AttachedControl = Me.SuperTabControlPanel14
        Me.SuperTabItem15.GlobalItem = False
        Me.SuperTabItem15.Name = "SuperTabItem15"
        Me.SuperTabItem15.Symbol = "58726"
        Me.SuperTabItem15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem15.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem15.SymbolSize = 14.0!
        Me.SuperTabItem15.Text = "No. Of Runners"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.Panel19)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(547, 200)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem11
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TableLayoutPanel52)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel19.Size = New System.Drawing.Size(547, 200)
        Me.Panel19.TabIndex = 0
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.ColumnCount = 3
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.Panel39, 1, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.PanelEx103, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.PanelEx104, 0, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.PanelEx105, 2, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.PanelEx106, 1, 2)
        Me.TableLayoutPanel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(15, 15)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 3
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(517, 170)
        Me.TableLayoutPanel52.TabIndex = 516
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.Controls.Add(Me.TableLayoutPanel21)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(1, 25)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(515, 144)
        Me.Panel39.TabIndex = 0
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.usermaxextra, 2, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.usermaxplace, 2, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.usermaxwin, 2, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.userminwin, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.userminextra, 1, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.userminplace, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX30, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX28, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX26, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX31, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX32, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX33, 0, 3)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 4
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(515, 144)
        Me.TableLayoutPanel21.TabIndex = 514
        '
        'usermaxextra
        '
        '
        '
        '
        Me.usermaxextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usermaxextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usermaxextra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usermaxextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usermaxextra.Increment = 0.01
        Me.usermaxextra.Location = New System.Drawing.Point(318, 110)
        Me.usermaxextra.Margin = New System.Windows.Forms.Padding(5)
        Me.usermaxextra.MaxValue = 1000.0R
        Me.usermaxextra.MinValue = 1.0R
        Me.usermaxextra.Name = "usermaxextra"
    End Sub

End Class
