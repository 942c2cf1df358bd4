Imports DevComponents.DotNetBar

Partial Class appsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appsettings))
        Me.TableLayoutPanel28.Controls.Add(Me.l1, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.l3, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.l4, 1, 2)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(19, 50)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 3
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(527, 84)
        Me.TableLayoutPanel28.TabIndex = 668
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(3, 3)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(264, 22)
        Me.LabelX31.TabIndex = 661
        Me.LabelX31.Text = "Select Your Betfair Account Currency :"
        '
        'lselect
        '
        Me.lselect.DisplayMember = "Text"
        Me.lselect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lselect.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lselect.FormattingEnabled = True
        Me.lselect.ItemHeight = 17
        Me.lselect.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23})
        Me.lselect.Location = New System.Drawing.Point(323, 3)
        Me.lselect.Name = "lselect"
        Me.lselect.Size = New System.Drawing.Size(201, 23)
        Me.lselect.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.lselect.TabIndex = 654
        Me.lselect.Text = "UK Sterling"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "UK Sterling"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "Euro"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "US Dollar"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "Hong Kong Dollars"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "Australian Dollars"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Canadian Dollar"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Danish Kroner"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "Norwegian Kronor"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "Swedish Krona"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "Singapore Dollar"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "Romanian Leu"
        '
        'LabelX29
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(3, 59)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(264, 22)
        Me.LabelX29.TabIndex = 659
        Me.LabelX29.Text = "Minimum BSP Lay Liability : "
        '
        'LabelX28
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(3, 31)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(264, 22)
        Me.LabelX28.TabIndex = 658
        Me.LabelX28.Text = "Minimum BSP Back Bet Stake : "
        '
        'l1
        '
        Me.l1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.l1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.Location = New System.Drawing.Point(273, 3)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(44, 22)
        Me.l1.TabIndex = 668
        Me.l1.Text = "£"
        Me.l1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'l3
        '
        Me.l3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.l3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.Location = New System.Drawing.Point(273, 31)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(44, 22)
        Me.l3.TabIndex = 666
        Me.l3.Text = "N/A"
        Me.l3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'l4
        '
        Me.l4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.l4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.Location = New System.Drawing.Point(273, 59)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(44, 22)
        Me.l4.TabIndex = 667
        Me.l4.Text = "N/A"
        Me.l4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx44
        '
        Me.PanelEx44.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx44.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.TableLayoutPanel26.SetColumnSpan(Me.PanelEx44, 3)
        Me.PanelEx44.Controls.Add(Me.TableLayoutPanel27)
        Me.PanelEx44.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx44.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx44.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx44.Name = "PanelEx44"
        Me.PanelEx44.Size = New System.Drawing.Size(568, 25)
        Me.PanelEx44.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx44.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx44.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx44.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx44.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx44.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx44.Style.GradientAngle = 90
        Me.PanelEx44.TabIndex = 0
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 1
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX26, 0, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(568, 25)
        Me.TableLayoutPanel27.TabIndex = 137
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.Location = New System.Drawing.Point(0, 0)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.PaddingLeft = 5
        Me.LabelX26.Size = New System.Drawing.Size(568, 25)
        Me.LabelX26.TabIndex = 0
        Me.LabelX26.Text = "True BSP Settings - Betfair ONLY"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx45
        '
        Me.PanelEx45.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx45.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx45.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx45.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx45.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx45.Name = "PanelEx45"
        Me.PanelEx45.Size = New System.Drawing.Size(1, 140)
        Me.PanelEx45.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx45.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx45.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx45.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx45.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx45.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx45.Style.GradientAngle = 90
        Me.PanelEx45.TabIndex = 1
        '
        'PanelEx46
        '
        Me.PanelEx46.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx46.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx46.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx46.Location = New System.Drawing.Point(567, 25)
        Me.PanelEx46.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx46.Name = "PanelEx46"
        Me.PanelEx46.Size = New System.Drawing.Size(1, 140)
        Me.PanelEx46.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx46.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx46.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx46.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx46.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx46.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx46.Style.GradientAngle = 90
        Me.PanelEx46.TabIndex = 2
        '
        'PanelEx47
        '
        Me.PanelEx47.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx47.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx47.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx47.Location = New System.Drawing.Point(1, 165)
        Me.PanelEx47.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx47.Name = "PanelEx47"
        Me.PanelEx47.Size = New System.Drawing.Size(566, 1)
        Me.PanelEx47.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx47.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx47.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx47.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx47.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx47.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx47.Style.GradientAngle = 90
        Me.PanelEx47.TabIndex = 3
        '
        'SideNavPanel8
        '
        Me.SideNavPanel8.Controls.Add(Me.SideNavPanel9)
        Me.SideNavPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel8.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel8.Name = "SideNavPanel8"
        Me.SideNavPanel8.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel8.TabIndex = 75
        Me.SideNavPanel8.Visible = False
        '
        'SideNavPanel9
        '
        Me.SideNavPanel9.BackColor = System.Drawing.Color.White
        Me.SideNavPanel9.Controls.Add(Me.LabelX22)
        Me.SideNavPanel9.Controls.Add(Me.bettingdaytext)
        Me.SideNavPanel9.Controls.Add(Me.PanelEx38)
        Me.SideNavPanel9.Controls.Add(Me.Label6)
        Me.SideNavPanel9.Controls.Add(Me.PanelEx39)
        Me.SideNavPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel9.Location = New System.Drawing.Point(0, 0)
        Me.SideNavPanel9.Name = "SideNavPanel9"
        Me.SideNavPanel9.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel9.TabIndex = 22
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(34, 214)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(169, 23)
        Me.LabelX22.TabIndex = 647
        Me.LabelX22.Text = "Current Start of Betting Day - "
        '
        'bettingdaytext
        '
        Me.bettingdaytext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bettingdaytext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bettingdaytext.Location = New System.Drawing.Point(211, 214)
        Me.bettingdaytext.Name = "bettingdaytext"
        Me.bettingdaytext.Size = New System.Drawing.Size(158, 23)
        Me.bettingdaytext.TabIndex = 646
        Me.bettingdaytext.Text = "0000:00:00 00:00"
        '
        'PanelEx38
        '
        Me.PanelEx38.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx38.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx38.Controls.Add(Me.ButtonX10)
        Me.PanelEx38.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx38.Location = New System.Drawing.Point(119, 323)
        Me.PanelEx38.Name = "PanelEx38"
        Me.PanelEx38.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx38.Size = New System.Drawing.Size(361, 41)
        Me.PanelEx38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx38.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx38.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx38.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx38.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx38.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx38.Style.GradientAngle = 90
        Me.PanelEx38.TabIndex = 645
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.BackColor = System.Drawing.Color.White
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(359, 39)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX10.Symbol = ChrW(&HF021)
        Me.ButtonX10.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX10.SymbolSize = 16.0!
        Me.ButtonX10.TabIndex = 362
        Me.ButtonX10.Text = "Reset Start of Betting Day to Default - 00:00 hours"
        Me.ButtonX10.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(27, 65)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(3)
        Me.Label6.Size = New System.Drawing.Size(546, 127)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEx39
        '
        Me.PanelEx39.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx39.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx39.Controls.Add(Me.ButtonX14)
        Me.PanelEx39.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx39.Location = New System.Drawing.Point(119, 255)
        Me.PanelEx39.Name = "PanelEx39"
        Me.PanelEx39.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx39.Size = New System.Drawing.Size(358, 41)
        Me.PanelEx39.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx39.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx39.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx39.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx39.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx39.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx39.Style.GradientAngle = 90
        Me.PanelEx39.TabIndex = 638
        Me.PanelEx39.Text = "PanelEx39"
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.BackColor = System.Drawing.Color.White
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX14.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(356, 39)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX14.Symbol = ChrW(&HF017)
        Me.ButtonX14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX14.SymbolSize = 16.0!
        Me.ButtonX14.TabIndex = 362
        Me.ButtonX14.Text = "Set Start of Betting Day as Time NOW"
        Me.ButtonX14.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SideNavPanel3
        '
        Me.SideNavPanel3.Controls.Add(Me.SideNavPanel6)
        Me.SideNavPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel3.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel3.Name = "SideNavPanel3"
        Me.SideNavPanel3.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel3.TabIndex = 71
        Me.SideNavPanel3.Visible = False
        '
        'SideNavPanel6
        '
        Me.SideNavPanel6.BackColor = System.Drawing.Color.White
        Me.SideNavPanel6.Controls.Add(Me.LabelX17)
        Me.SideNavPanel6.Controls.Add(Me.bettingdayvalue)
        Me.SideNavPanel6.Controls.Add(Me.LabelX18)
        Me.SideNavPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SideNavPanel6.Name = "SideNavPanel6"
        Me.SideNavPanel6.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel6.TabIndex = 22
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(10, 40)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(583, 325)
        Me.LabelX17.TabIndex = 412
        Me.LabelX17.Text = resources.GetString("LabelX17.Text")
        Me.LabelX17.WordWrap = True
        '
        'bettingdayvalue
        '
        '
        '
        '
        Me.bettingdayvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.bettingdayvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bettingdayvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.bettingdayvalue.DisplayFormat = "D2"
        Me.bettingdayvalue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bettingdayvalue.Location = New System.Drawing.Point(366, 371)
        Me.bettingdayvalue.MaxValue = 23
        Me.bettingdayvalue.MinValue = -23
        Me.bettingdayvalue.Name = "bettingdayvalue"
        Me.bettingdayvalue.ShowUpDown = True
        Me.bettingdayvalue.Size = New System.Drawing.Size(74, 32)
        Me.bettingdayvalue.TabIndex = 401
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(123, 370)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(232, 34)
        Me.LabelX18.TabIndex = 408
        Me.LabelX18.Text = "Time Offset Adjustment +- Hours"
        '
        'SideNavItem3
        '
        Me.SideNavItem3.Name = "SideNavItem3"
        Me.SideNavItem3.Panel = Me.SideNavPanel2
        Me.SideNavItem3.Symbol = ChrW(&HF015)
        Me.SideNavItem3.Text = "Profiles"
        Me.SideNavItem3.Title = "Profile Management"
        '
        'SideNavItem1
        '
        Me.SideNavItem1.Name = "SideNavItem1"
        Me.SideNavItem1.Panel = Me.SideNavPanel4
        Me.SideNavItem1.Symbol = ChrW(&HF079)
        Me.SideNavItem1.Text = "Gruss Refresh"
        Me.SideNavItem1.Title = "Gruss Refresh"
        '
        'SideNavItem2
        '
        Me.SideNavItem2.Name = "SideNavItem2"
        Me.SideNavItem2.Panel = Me.SideNavPanel1
        Me.SideNavItem2.Symbol = ChrW(&HF080)
        Me.SideNavItem2.Text = "Global Target/StopLoss"
        '
        'SideNavItem4
        '
        Me.SideNavItem4.Name = "SideNavItem4"
        Me.SideNavItem4.Panel = Me.SideNavPanel3
        Me.SideNavItem4.Symbol = "57746"
        Me.SideNavItem4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SideNavItem4.Text = "Time Offset"
        '
        'SideNavItem7
        '
        Me.SideNavItem7.Name = "SideNavItem7"
        Me.SideNavItem7.Panel = Me.SideNavPanel7
        Me.SideNavItem7.Symbol = ChrW(&HF109)
        Me.SideNavItem7.Text = "Display"
        Me.SideNavItem7.Title = "Display Options"
        '
        'SideNavItem5
        '
        Me.SideNavItem5.Name = "SideNavItem5"
        Me.SideNavItem5.Panel = Me.SideNavPanel5
        Me.SideNavItem5.Symbol = ChrW(&HF0C1)
        Me.SideNavItem5.Text = "Gruss Connection"
        Me.SideNavItem5.Title = "Gruss Connection Settings"
        '
        'SideNavItem6
        '
        Me.SideNavItem6.Name = "SideNavItem6"
        Me.SideNavItem6.Panel = Me.SideNavPanel8
        Me.SideNavItem6.Symbol = ChrW(&HF021)
        Me.SideNavItem6.Text = "Reset Betting Day"
        '
        'SideNavItem8
        '
        Me.SideNavItem8.Name = "SideNavItem8"
        Me.SideNavItem8.Panel = Me.SideNavPanel10
        Me.SideNavItem8.Symbol = ChrW(&HF154)
        Me.SideNavItem8.Text = "Betfair BSP Settings"
        Me.SideNavItem8.Title = "Betfair BSP Settings - Applies to Betfair Only"
        '
        'SideNavItem9
        '
        Me.SideNavItem9.Name = "SideNavItem9"
        Me.SideNavItem9.Panel = Me.SideNavPanel12
        Me.SideNavItem9.Symbol = "58147"
        Me.SideNavItem9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SideNavItem9.Text = "One Click Settings"
        '
        'SideNavItem12
        '
        Me.SideNavItem12.Name = "SideNavItem12"
        Me.SideNavItem12.Panel = Me.SideNavPanel16
        Me.SideNavItem12.Symbol = "59605"
        Me.SideNavItem12.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SideNavItem12.Text = "Steamers / Drifters"
        Me.SideNavItem12.Title = "Steamers / Drifters"
        '
        'SideNavItem10
        '
        Me.SideNavItem10.Checked = True
        Me.SideNavItem10.Name = "SideNavItem10"
        Me.SideNavItem10.NotificationMarkPosition = DevComponents.DotNetBar.eNotificationMarkPosition.TopLeft
        Me.SideNavItem10.Panel = Me.SideNavPanel14
        Me.SideNavItem10.Symbol = "58368"
        Me.SideNavItem10.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SideNavItem10.Text = "Fast Results"
        Me.SideNavItem10.Title = "Fast Results"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx1.Controls.Add(Me.ButtonX4)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(477, 516)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx1.Size = New System.Drawing.Size(132, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 369
        Me.PanelEx1.Text = "PanelEx1"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.BackColor = System.Drawing.Color.White
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(130, 33)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX4.Symbol = ChrW(&HF0C7)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 16.0!
        Me.ButtonX4.TabIndex = 362
        Me.ButtonX4.Text = "Save"
        Me.ButtonX4.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.PanelEx3.Controls.Add(Me.ButtonX1)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(637, 516)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx3.Size = New System.Drawing.Size(132, 35)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 373
        Me.PanelEx3.Text = "PanelEx3"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.White
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX1.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(130, 33)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX1.Symbol = ChrW(&HF00D)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 20.0!
        Me.ButtonX1.TabIndex = 362
        Me.ButtonX1.Text = "Cancel"
        Me.ButtonX1.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'appsettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.SideNav1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "appsettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "LANTAVAN Global Application Settings"
        Me.SideNav1.ResumeLayout(False)
        Me.SideNav1.PerformLayout()
        Me.SideNavPanel14.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.PanelEx51.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.SideNavPanel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelEx55.ResumeLayout(False)
        Me.PanelEx56.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx42.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        Me.PanelEx61.ResumeLayout(False)
        Me.PanelEx60.ResumeLayout(False)
        Me.PanelEx62.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.PanelEx57.ResumeLayout(False)
        Me.PanelEx59.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.PanelEx40.ResumeLayout(False)
        Me.PanelEx41.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.SideNavPanel5.ResumeLayout(False)
        Me.appsettingsbetdaq.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx32.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.SideNavPanel7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.PanelEx37.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.PanelEx58.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.PanelEx36.ResumeLayout(False)
        Me.PanelEx77.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.SideNavPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.PanelEx63.ResumeLayout(False)
        Me.PanelEx64.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        CType(Me.totalpervloss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx17.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.totalperv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx26.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        CType(Me.updateglobalhoursv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updateglobalminutesv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.daystopvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx14.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.daytargetvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SideNavPanel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        CType(Me.grusshours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grussminutes2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.grusshours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grussminutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SideNavPanel16.ResumeLayout(False)
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        CType(Me.autorefreshv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autoearlyv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx65.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.SideNavPanel12.ResumeLayout(False)
        Me.SideNavPanel13.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx43.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.SideNavPanel10.ResumeLayout(False)
        Me.SideNavPanel11.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.PanelEx44.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.SideNavPanel8.ResumeLayout(False)
        Me.SideNavPanel9.ResumeLayout(False)
        Me.PanelEx38.ResumeLayout(False)
        Me.PanelEx39.ResumeLayout(False)
        Me.SideNavPanel3.ResumeLayout(False)
        Me.SideNavPanel6.ResumeLayout(False)
        CType(Me.bettingdayvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
