Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()


        '
        'PanelEx91
        '
        Me.PanelEx91.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx91.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx91.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx91.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx91.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx91.Style.GradientAngle = 90
        Me.PanelEx91.TabIndex = 0
        '
        'LabelX69
        '
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX69.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX69.ForeColor = System.Drawing.Color.White
        Me.LabelX69.Location = New System.Drawing.Point(0, 0)
        Me.LabelX69.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.PaddingLeft = 5
        Me.LabelX69.Size = New System.Drawing.Size(418, 25)
        Me.LabelX69.TabIndex = 0
        Me.LabelX69.Text = "No. Of Runners - (Non Runners NOT Included)"
        '
        'PanelEx92
        '
        Me.PanelEx92.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx92.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx92.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx92.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx92.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx92.Name = "PanelEx92"
        Me.PanelEx92.Size = New System.Drawing.Size(1, 58)
        Me.PanelEx92.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx92.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx92.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx92.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx92.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx92.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx92.Style.GradientAngle = 90
        Me.PanelEx92.TabIndex = 1
        '
        'PanelEx93
        '
        Me.PanelEx93.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx93.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx93.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx93.Location = New System.Drawing.Point(417, 25)
        Me.PanelEx93.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx93.Name = "PanelEx93"
        Me.PanelEx93.Size = New System.Drawing.Size(1, 58)
        Me.PanelEx93.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx93.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx93.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx93.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx93.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx93.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx93.Style.GradientAngle = 90
        Me.PanelEx93.TabIndex = 2
        '
        'PanelEx94
        '
        Me.PanelEx94.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx94.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx94.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx94.Location = New System.Drawing.Point(1, 83)
        Me.PanelEx94.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx94.Name = "PanelEx94"
        Me.PanelEx94.Size = New System.Drawing.Size(416, 1)
        Me.PanelEx94.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx94.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx94.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx94.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx94.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx94.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx94.Style.GradientAngle = 90
        Me.PanelEx94.TabIndex = 3
        '
        'SuperTabItem17
        '
        Me.SuperTabItem17.AttachedControl = Me.SuperTabControlPanel16
        Me.SuperTabItem17.BeginGroup = True
        Me.SuperTabItem17.GlobalItem = False
        Me.SuperTabItem17.Name = "SuperTabItem17"
        Me.SuperTabItem17.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF013)
        Me.SuperTabItem17.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem17.SymbolSize = 14.0!
        Me.SuperTabItem17.Text = "Global"
        '
        'SuperTabControlPanel11
        '
        Me.SuperTabControlPanel11.Controls.Add(Me.Panel26)
        Me.SuperTabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel11.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel11.Name = "SuperTabControlPanel11"
        Me.SuperTabControlPanel11.Size = New System.Drawing.Size(782, 455)
        Me.SuperTabControlPanel11.TabIndex = 0
        Me.SuperTabControlPanel11.TabItem = Me.steamerssettings
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.TableLayoutPanel84)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(30)
        Me.Panel26.Size = New System.Drawing.Size(782, 455)
        Me.Panel26.TabIndex = 1
        '
        'TableLayoutPanel84
        '
        Me.TableLayoutPanel84.ColumnCount = 3
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel84.Controls.Add(Me.Panel27, 1, 1)
        Me.TableLayoutPanel84.Controls.Add(Me.PanelEx62, 0, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.PanelEx66, 0, 1)
        Me.TableLayoutPanel84.Controls.Add(Me.PanelEx158, 2, 1)
        Me.TableLayoutPanel84.Controls.Add(Me.PanelEx159, 1, 2)
        Me.TableLayoutPanel84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel84.Location = New System.Drawing.Point(30, 30)
        Me.TableLayoutPanel84.Name = "TableLayoutPanel84"
        Me.TableLayoutPanel84.RowCount = 3
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel84.Size = New System.Drawing.Size(722, 395)
        Me.TableLayoutPanel84.TabIndex = 517
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.Controls.Add(Me.TableLayoutPanel92)
        Me.Panel27.Controls.Add(Me.TableLayoutPanel87)
        Me.Panel27.Controls.Add(Me.LabelX107)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(1, 30)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(720, 364)
        Me.Panel27.TabIndex = 0
        '
        'TableLayoutPanel92
        '
        Me.TableLayoutPanel92.ColumnCount = 4
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel92.Controls.Add(Me.LabelX109, 1, 2)
        Me.TableLayoutPanel92.Controls.Add(Me.autosteamtickonc, 0, 1)
        Me.TableLayoutPanel92.Controls.Add(Me.LabelX110, 1, 1)
        Me.TableLayoutPanel92.Controls.Add(Me.autosteamtickv, 2, 1)
        Me.TableLayoutPanel92.Controls.Add(Me.LabelX111, 3, 2)
        Me.TableLayoutPanel92.Controls.Add(Me.LabelX112, 3, 1)
        Me.TableLayoutPanel92.Controls.Add(Me.autosteampercentv, 2, 2)
        Me.TableLayoutPanel92.Controls.Add(Me.autosteampercentonc, 0, 2)
        Me.TableLayoutPanel92.Controls.Add(Me.LabelX125, 0, 0)
        Me.TableLayoutPanel92.Location = New System.Drawing.Point(45, 65)
        Me.TableLayoutPanel92.Name = "TableLayoutPanel92"
        Me.TableLayoutPanel92.RowCount = 3
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel92.Size = New System.Drawing.Size(631, 89)
        Me.TableLayoutPanel92.TabIndex = 533
        '
        'LabelX109
        '
        Me.LabelX109.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX109.Location = New System.Drawing.Point(70, 54)
        Me.LabelX109.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX109.Name = "LabelX109"
        Me.LabelX109.Size = New System.Drawing.Size(291, 35)
        Me.LabelX109.TabIndex = 533
        Me.LabelX109.Text = "Add Selection IF Odds Have Decreased By"
        Me.LabelX109.WordWrap = True
        '
        'autosteamtickonc
        '
        Me.autosteamtickonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autosteamtickonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autosteamtickonc.BackgroundStyle.WordWrap = True
        Me.autosteamtickonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.autosteamtickonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autosteamtickonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autosteamtickonc.Location = New System.Drawing.Point(3, 23)
        Me.autosteamtickonc.Name = "autosteamtickonc"
        Me.autosteamtickonc.Size = New System.Drawing.Size(64, 28)
        Me.autosteamtickonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autosteamtickonc.TabIndex = 522
        '
        'LabelX110
        '
        Me.LabelX110.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX110.Location = New System.Drawing.Point(70, 20)
        Me.LabelX110.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX110.Name = "LabelX110"
        Me.LabelX110.Size = New System.Drawing.Size(291, 34)
        Me.LabelX110.TabIndex = 523
        Me.LabelX110.Text = "Add Selection IF Odds Have Decreased By"
        Me.LabelX110.WordWrap = True
        '
        'autosteamtickv
        '
        Me.autosteamtickv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autosteamtickv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autosteamtickv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autosteamtickv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autosteamtickv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autosteamtickv.Location = New System.Drawing.Point(364, 23)
        Me.autosteamtickv.MaxValue = 1000
        Me.autosteamtickv.MinValue = 1
        Me.autosteamtickv.Name = "autosteamtickv"
        Me.autosteamtickv.ShowUpDown = True
        Me.autosteamtickv.Size = New System.Drawing.Size(64, 26)
        Me.autosteamtickv.TabIndex = 526
        Me.autosteamtickv.Value = 5
        '
        'LabelX111
        '
        Me.LabelX111.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX111.Location = New System.Drawing.Point(431, 54)
        Me.LabelX111.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX111.Name = "LabelX111"
        Me.LabelX111.Size = New System.Drawing.Size(200, 35)
        Me.LabelX111.TabIndex = 529
        Me.LabelX111.Text = "Percent From Highest High"
        '
        'LabelX112
        '
        Me.LabelX112.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX112.Location = New System.Drawing.Point(431, 20)
        Me.LabelX112.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX112.Name = "LabelX112"
        Me.LabelX112.Size = New System.Drawing.Size(200, 34)
        Me.LabelX112.TabIndex = 527
        Me.LabelX112.Text = "Ticks From Highest High"
        '
        'autosteampercentv
        '
        Me.autosteampercentv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autosteampercentv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autosteampercentv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autosteampercentv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autosteampercentv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autosteampercentv.Location = New System.Drawing.Point(364, 57)
        Me.autosteampercentv.MaxValue = 1000
        Me.autosteampercentv.MinValue = 1
        Me.autosteampercentv.Name = "autosteampercentv"
        Me.autosteampercentv.ShowUpDown = True
        Me.autosteampercentv.Size = New System.Drawing.Size(64, 26)
        Me.autosteampercentv.TabIndex = 528
        Me.autosteampercentv.Value = 5
        '
        'autosteampercentonc
        '
        Me.autosteampercentonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autosteampercentonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autosteampercentonc.BackgroundStyle.WordWrap = True
        Me.autosteampercentonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.autosteampercentonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autosteampercentonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autosteampercentonc.Location = New System.Drawing.Point(3, 57)
        Me.autosteampercentonc.Name = "autosteampercentonc"
        Me.autosteampercentonc.Size = New System.Drawing.Size(64, 29)
        Me.autosteampercentonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autosteampercentonc.TabIndex = 524
        '
        'LabelX125
        '
        Me.LabelX125.BackColor = System.Drawing.Color.SlateGray
        Me.LabelX125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX125.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX125.ForeColor = System.Drawing.Color.White
        Me.LabelX125.Location = New System.Drawing.Point(0, 0)
        Me.LabelX125.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX125.Name = "LabelX125"
        Me.LabelX125.Size = New System.Drawing.Size(70, 20)
        Me.LabelX125.TabIndex = 534
        Me.LabelX125.Text = "Steamers"
        Me.LabelX125.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel87
        '
        Me.TableLayoutPanel87.ColumnCount = 4
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX108, 1, 2)
        Me.TableLayoutPanel87.Controls.Add(Me.autodrifttickonc, 0, 1)
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX121, 1, 1)
        Me.TableLayoutPanel87.Controls.Add(Me.autodrifttickv, 2, 1)
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX124, 3, 2)
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX123, 3, 1)
        Me.TableLayoutPanel87.Controls.Add(Me.autodriftpercentv, 2, 2)
        Me.TableLayoutPanel87.Controls.Add(Me.autodriftpercentonc, 0, 2)
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX122, 0, 0)
        Me.TableLayoutPanel87.Location = New System.Drawing.Point(45, 178)
        Me.TableLayoutPanel87.Name = "TableLayoutPanel87"
        Me.TableLayoutPanel87.RowCount = 3
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel87.Size = New System.Drawing.Size(631, 89)
        Me.TableLayoutPanel87.TabIndex = 532
        '
        'LabelX108
        '
        Me.LabelX108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX108.Location = New System.Drawing.Point(70, 54)
        Me.LabelX108.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(291, 35)
        Me.LabelX108.TabIndex = 533
        Me.LabelX108.Text = "Add Selection IF Odds Have Increased By"
        Me.LabelX108.WordWrap = True
        '
        'autodrifttickonc
        '
        Me.autodrifttickonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autodrifttickonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autodrifttickonc.BackgroundStyle.WordWrap = True
        Me.autodrifttickonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.autodrifttickonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autodrifttickonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autodrifttickonc.Location = New System.Drawing.Point(3, 23)
        Me.autodrifttickonc.Name = "autodrifttickonc"
        Me.autodrifttickonc.Size = New System.Drawing.Size(64, 28)
        Me.autodrifttickonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autodrifttickonc.TabIndex = 522
        '
        'LabelX121
        '
        Me.LabelX121.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX121.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX121.Location = New System.Drawing.Point(70, 20)
        Me.LabelX121.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX121.Name = "LabelX121"
        Me.LabelX121.Size = New System.Drawing.Size(291, 34)
        Me.LabelX121.TabIndex = 523
        Me.LabelX121.Text = "Add Selection IF Odds Have Increased By" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelX121.WordWrap = True
        '
        'autodrifttickv
        '
        Me.autodrifttickv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autodrifttickv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autodrifttickv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autodrifttickv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autodrifttickv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autodrifttickv.Location = New System.Drawing.Point(364, 23)
        Me.autodrifttickv.MaxValue = 1000
        Me.autodrifttickv.MinValue = 1
        Me.autodrifttickv.Name = "autodrifttickv"
        Me.autodrifttickv.ShowUpDown = True
        Me.autodrifttickv.Size = New System.Drawing.Size(64, 26)
        Me.autodrifttickv.TabIndex = 526
        Me.autodrifttickv.Value = 5
        '
        'LabelX124
        '
        Me.LabelX124.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX124.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX124.Location = New System.Drawing.Point(431, 54)
        Me.LabelX124.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX124.Name = "LabelX124"
        Me.LabelX124.Size = New System.Drawing.Size(200, 35)
        Me.LabelX124.TabIndex = 529
        Me.LabelX124.Text = "Percent From Lowest Low"
        '
        'LabelX123
        '
        Me.LabelX123.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX123.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX123.Location = New System.Drawing.Point(431, 20)
        Me.LabelX123.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX123.Name = "LabelX123"
        Me.LabelX123.Size = New System.Drawing.Size(200, 34)
        Me.LabelX123.TabIndex = 527
        Me.LabelX123.Text = "Ticks From Lowest Low"
        '
        'autodriftpercentv
        '
        Me.autodriftpercentv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autodriftpercentv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autodriftpercentv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autodriftpercentv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autodriftpercentv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autodriftpercentv.Location = New System.Drawing.Point(364, 57)
        Me.autodriftpercentv.MaxValue = 1000
        Me.autodriftpercentv.MinValue = 1
        Me.autodriftpercentv.Name = "autodriftpercentv"
        Me.autodriftpercentv.ShowUpDown = True
        Me.autodriftpercentv.Size = New System.Drawing.Size(64, 26)
        Me.autodriftpercentv.TabIndex = 528
        Me.autodriftpercentv.Value = 5
        '
        'autodriftpercentonc
        '
        Me.autodriftpercentonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autodriftpercentonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autodriftpercentonc.BackgroundStyle.WordWrap = True
        Me.autodriftpercentonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.autodriftpercentonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autodriftpercentonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autodriftpercentonc.Location = New System.Drawing.Point(3, 57)
        Me.autodriftpercentonc.Name = "autodriftpercentonc"
        Me.autodriftpercentonc.Size = New System.Drawing.Size(64, 29)
        Me.autodriftpercentonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autodriftpercentonc.TabIndex = 524
        '
        'LabelX122
        '
        Me.LabelX122.BackColor = System.Drawing.Color.SlateGray
        Me.LabelX122.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX122.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX122.ForeColor = System.Drawing.Color.White
        Me.LabelX122.Location = New System.Drawing.Point(1, 1)
        Me.LabelX122.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX122.Name = "LabelX122"
        Me.LabelX122.Size = New System.Drawing.Size(68, 18)
        Me.LabelX122.TabIndex = 534
        Me.LabelX122.Text = "Drifters"
        Me.LabelX122.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX107
        '
        Me.LabelX107.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX107.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX107.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX107.ForeColor = System.Drawing.Color.Black
        Me.LabelX107.Location = New System.Drawing.Point(0, 0)
        Me.LabelX107.Name = "LabelX107"
        Me.LabelX107.Size = New System.Drawing.Size(720, 46)
        Me.LabelX107.TabIndex = 530
        Me.LabelX107.Text = "Data is ONLY collected from the currently monitored win market. The earliest time " & _
    "before scheduled off to collect data and the data refresh time itself can be cha" & _
    "nged in LANTAVAN Global Settings. "
        Me.LabelX107.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX107.WordWrap = True
        '
        'PanelEx62
        '
        Me.PanelEx62.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx62.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel84.SetColumnSpan(Me.PanelEx62, 3)
        Me.PanelEx62.Controls.Add(Me.TableLayoutPanel86)
        Me.PanelEx62.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx62.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx62.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx62.Name = "PanelEx62"
        Me.PanelEx62.Size = New System.Drawing.Size(722, 30)
        Me.PanelEx62.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx62.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx62.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx62.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx62.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx62.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx62.Style.GradientAngle = 90
        Me.PanelEx62.TabIndex = 0
        '
        'TableLayoutPanel86
        '
        Me.TableLayoutPanel86.ColumnCount = 2
        Me.TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel86.Controls.Add(Me.PanelEx182, 1, 0)
        Me.TableLayoutPanel86.Controls.Add(Me.LabelX113, 0, 0)
        Me.TableLayoutPanel86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel86.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel86.Name = "TableLayoutPanel86"
        Me.TableLayoutPanel86.RowCount = 1
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel86.Size = New System.Drawing.Size(722, 30)
        Me.TableLayoutPanel86.TabIndex = 540
        '
        'PanelEx182
        '
        Me.PanelEx182.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx182.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx182.Controls.Add(Me.ButtonX14)
        Me.PanelEx182.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx182.Location = New System.Drawing.Point(655, 3)
        Me.PanelEx182.Name = "PanelEx182"
        Me.PanelEx182.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx182.Size = New System.Drawing.Size(64, 24)
        Me.PanelEx182.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx182.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx182.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx182.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx182.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx182.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx182.Style.GradientAngle = 90
        Me.PanelEx182.TabIndex = 538
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX14.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX14.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(62, 22)
        Me.ButtonX14.Symbol = "57539"
        Me.ButtonX14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX14.SymbolSize = 15.0!
        Me.ButtonX14.TabIndex = 480
        Me.ButtonX14.Text = "Edit"
        '
        'LabelX113
        '
        Me.LabelX113.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX113.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX113.ForeColor = System.Drawing.Color.White
        Me.LabelX113.Location = New System.Drawing.Point(3, 3)
        Me.LabelX113.Name = "LabelX113"
        Me.LabelX113.PaddingLeft = 5
        Me.LabelX113.Size = New System.Drawing.Size(646, 24)
        Me.LabelX113.TabIndex = 534
        Me.LabelX113.Text = "Steamers && Drifters - Refresh Time can be edited in LANTAVAN Global Settings"
        '
        'PanelEx66
        '
        Me.PanelEx66.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx66.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx66.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx66.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx66.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx66.Name = "PanelEx66"
        Me.PanelEx66.Size = New System.Drawing.Size(1, 364)
        Me.PanelEx66.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx66.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx66.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx66.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx66.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx66.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx66.Style.GradientAngle = 90
        Me.PanelEx66.TabIndex = 1
        '
        'PanelEx158
        '
        Me.PanelEx158.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx158.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx158.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx158.Location = New System.Drawing.Point(721, 30)
        Me.PanelEx158.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx158.Name = "PanelEx158"
        Me.PanelEx158.Size = New System.Drawing.Size(1, 364)
        Me.PanelEx158.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx158.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx158.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx158.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx158.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx158.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx158.Style.GradientAngle = 90
        Me.PanelEx158.TabIndex = 2
        '
        'PanelEx159
        '
        Me.PanelEx159.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx159.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx159.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx159.Location = New System.Drawing.Point(1, 394)
        Me.PanelEx159.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx159.Name = "PanelEx159"
        Me.PanelEx159.Size = New System.Drawing.Size(720, 1)
        Me.PanelEx159.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx159.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground
        Me.PanelEx159.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabItemSelectedBackground2
        Me.PanelEx159.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx159.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx159.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx159.Style.GradientAngle = 90
        Me.PanelEx159.TabIndex = 3
        '
        'steamerssettings
        '
        Me.steamerssettings.AttachedControl = Me.SuperTabControlPanel11
        Me.steamerssettings.GlobalItem = False
        Me.steamerssettings.Name = "steamerssettings"
        Me.steamerssettings.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DC)
        Me.steamerssettings.SymbolColor = System.Drawing.Color.SteelBlue
        Me.steamerssettings.SymbolSize = 14.0!
        Me.steamerssettings.Text = "Steamer/Drifter"
        Me.steamerssettings.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'SuperTabControlPanel18
        '
        Me.SuperTabControlPanel18.Controls.Add(Me.Panel50)
        Me.SuperTabControlPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel18.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel18.Name = "SuperTabControlPanel18"
        Me.SuperTabControlPanel18.Size = New System.Drawing.Size(782, 455)
        Me.SuperTabControlPanel18.TabIndex = 0
        Me.SuperTabControlPanel18.TabItem = Me.SuperTabItem19
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.TableLayoutPanel69)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Padding = New System.Windows.Forms.Padding(30, 50, 30, 50)
        Me.Panel50.Size = New System.Drawing.Size(782, 455)
        Me.Panel50.TabIndex = 1
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.ColumnCount = 3
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.Panel51, 1, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.PanelEx133, 0, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.PanelEx134, 0, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.PanelEx135, 2, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.PanelEx136, 1, 2)
        Me.TableLayoutPanel69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(30, 50)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 3
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(722, 355)
        Me.TableLayoutPanel69.TabIndex = 516
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.Controls.Add(Me.TableLayoutPanel70)
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel51.Location = New System.Drawing.Point(1, 25)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(720, 329)
        Me.Panel51.TabIndex = 0
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.ColumnCount = 2
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.usestring2, 0, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.usestring1, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.usestring3, 0, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.usestring4, 0, 3)
        Me.TableLayoutPanel70.Controls.Add(Me.string4, 1, 3)
        Me.TableLayoutPanel70.Controls.Add(Me.string3, 1, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.string2, 1, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.string1, 1, 0)
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(167, 70)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 4
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(341, 124)
        Me.TableLayoutPanel70.TabIndex = 70
        '
        'usestring2
        '
        Me.usestring2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usestring2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.usestring2.BackgroundStyle.WordWrap = True
        Me.usestring2.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.usestring2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usestring2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usestring2.Location = New System.Drawing.Point(3, 34)
        Me.usestring2.Name = "usestring2"
        Me.usestring2.Size = New System.Drawing.Size(34, 25)
        Me.usestring2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usestring2.TabIndex = 71
        '
        'usestring1
        '
        Me.usestring1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usestring1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.usestring1.BackgroundStyle.WordWrap = True
        Me.usestring1.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.usestring1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usestring1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usestring1.Location = New System.Drawing.Point(3, 3)
        Me.usestring1.Name = "usestring1"
        Me.usestring1.Size = New System.Drawing.Size(34, 25)
        Me.usestring1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usestring1.TabIndex = 68
        '
        'usestring3
        '
        Me.usestring3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usestring3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.usestring3.BackgroundStyle.WordWrap = True
        Me.usestring3.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.usestring3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usestring3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usestring3.Location = New System.Drawing.Point(3, 65)
        Me.usestring3.Name = "usestring3"
        Me.usestring3.Size = New System.Drawing.Size(34, 25)
        Me.usestring3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usestring3.TabIndex = 72
        '
        'usestring4
        '
        Me.usestring4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usestring4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.usestring4.BackgroundStyle.WordWrap = True
        Me.usestring4.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.usestring4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usestring4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usestring4.Location = New System.Drawing.Point(3, 96)
        Me.usestring4.Name = "usestring4"
        Me.usestring4.Size = New System.Drawing.Size(34, 25)
        Me.usestring4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usestring4.TabIndex = 73
        '
        'string4
        '
        Me.string4.Border.Class = "TextBoxBorder"
        Me.string4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.string4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string4.Location = New System.Drawing.Point(43, 96)
        Me.string4.Name = "string4"
        Me.string4.PreventEnterBeep = True
        Me.string4.Size = New System.Drawing.Size(295, 25)
        Me.string4.TabIndex = 71
        Me.string4.Text = "4"
        '
        'string3
        '
        Me.string3.Border.Class = "TextBoxBorder"
        Me.string3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.string3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string3.Location = New System.Drawing.Point(43, 65)
        Me.string3.Name = "string3"
        Me.string3.PreventEnterBeep = True
        Me.string3.Size = New System.Drawing.Size(295, 25)
        Me.string3.TabIndex = 71
        Me.string3.Text = "3"
        '
        'string2
        '
        Me.string2.Border.Class = "TextBoxBorder"
        Me.string2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.string2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string2.Location = New System.Drawing.Point(43, 34)
        Me.string2.Name = "string2"
        Me.string2.PreventEnterBeep = True
        Me.string2.Size = New System.Drawing.Size(295, 25)
        Me.string2.TabIndex = 71
        Me.string2.Text = "2"
        '
        'string1
        '
        Me.string1.Border.Class = "TextBoxBorder"
        Me.string1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.string1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string1.Location = New System.Drawing.Point(43, 3)
        Me.string1.Name = "string1"
        Me.string1.PreventEnterBeep = True
        Me.string1.Size = New System.Drawing.Size(295, 25)
        Me.string1.TabIndex = 69
        Me.string1.Text = "1"
        '
        'PanelEx133
        '
        Me.PanelEx133.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx133.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    End Sub

End Class
