Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.afavrank8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank8.Location = New System.Drawing.Point(93, 273)
        Me.afavrank8.MaxValue = 100
        Me.afavrank8.MinValue = 1
        Me.afavrank8.Name = "afavrank8"
        Me.afavrank8.ShowUpDown = True
        Me.afavrank8.Size = New System.Drawing.Size(59, 26)
        Me.afavrank8.TabIndex = 516
        Me.afavrank8.Value = 1
        '
        'afavrank7
        '
        Me.afavrank7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank7.Location = New System.Drawing.Point(93, 238)
        Me.afavrank7.MaxValue = 100
        Me.afavrank7.MinValue = 1
        Me.afavrank7.Name = "afavrank7"
        Me.afavrank7.ShowUpDown = True
        Me.afavrank7.Size = New System.Drawing.Size(59, 26)
        Me.afavrank7.TabIndex = 516
        Me.afavrank7.Value = 1
        '
        'afavrank6
        '
        Me.afavrank6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank6.Location = New System.Drawing.Point(93, 203)
        Me.afavrank6.MaxValue = 100
        Me.afavrank6.MinValue = 1
        Me.afavrank6.Name = "afavrank6"
        Me.afavrank6.ShowUpDown = True
        Me.afavrank6.Size = New System.Drawing.Size(59, 26)
        Me.afavrank6.TabIndex = 516
        Me.afavrank6.Value = 1
        '
        'afavrank5
        '
        Me.afavrank5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank5.Location = New System.Drawing.Point(93, 168)
        Me.afavrank5.MaxValue = 100
        Me.afavrank5.MinValue = 1
        Me.afavrank5.Name = "afavrank5"
        Me.afavrank5.ShowUpDown = True
        Me.afavrank5.Size = New System.Drawing.Size(59, 26)
        Me.afavrank5.TabIndex = 516
        Me.afavrank5.Value = 1
        '
        'afavrank4
        '
        Me.afavrank4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank4.Location = New System.Drawing.Point(93, 133)
        Me.afavrank4.MaxValue = 100
        Me.afavrank4.MinValue = 1
        Me.afavrank4.Name = "afavrank4"
        Me.afavrank4.ShowUpDown = True
        Me.afavrank4.Size = New System.Drawing.Size(59, 26)
        Me.afavrank4.TabIndex = 516
        Me.afavrank4.Value = 1
        '
        'afavrank3
        '
        Me.afavrank3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank3.Location = New System.Drawing.Point(93, 98)
        Me.afavrank3.MaxValue = 100
        Me.afavrank3.MinValue = 1
        Me.afavrank3.Name = "afavrank3"
        Me.afavrank3.ShowUpDown = True
        Me.afavrank3.Size = New System.Drawing.Size(59, 26)
        Me.afavrank3.TabIndex = 516
        Me.afavrank3.Value = 1
        '
        'afavrank2
        '
        Me.afavrank2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank2.Location = New System.Drawing.Point(93, 63)
        Me.afavrank2.MaxValue = 100
        Me.afavrank2.MinValue = 1
        Me.afavrank2.Name = "afavrank2"
        Me.afavrank2.ShowUpDown = True
        Me.afavrank2.Size = New System.Drawing.Size(59, 26)
        Me.afavrank2.TabIndex = 516
        Me.afavrank2.Value = 1
        '
        'afavrank1
        '
        Me.afavrank1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavrank1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavrank1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavrank1.Location = New System.Drawing.Point(93, 28)
        Me.afavrank1.MaxValue = 100
        Me.afavrank1.MinValue = 1
        Me.afavrank1.Name = "afavrank1"
        Me.afavrank1.ShowUpDown = True
        Me.afavrank1.Size = New System.Drawing.Size(59, 26)
        Me.afavrank1.TabIndex = 515
        Me.afavrank1.Value = 1
        '
        'afavcheck8
        '
        Me.afavcheck8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck8.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck8.BackgroundStyle.WordWrap = True
        Me.afavcheck8.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck8.Location = New System.Drawing.Point(33, 273)
        Me.afavcheck8.Name = "afavcheck8"
        Me.afavcheck8.Size = New System.Drawing.Size(24, 33)
        Me.afavcheck8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck8.TabIndex = 74
        '
        'afavcheck7
        '
        Me.afavcheck7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck7.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck7.BackgroundStyle.WordWrap = True
        Me.afavcheck7.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck7.Location = New System.Drawing.Point(33, 238)
        Me.afavcheck7.Name = "afavcheck7"
        Me.afavcheck7.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck7.TabIndex = 74
        '
        'afavcheck6
        '
        Me.afavcheck6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck6.BackgroundStyle.WordWrap = True
        Me.afavcheck6.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck6.Location = New System.Drawing.Point(33, 203)
        Me.afavcheck6.Name = "afavcheck6"
        Me.afavcheck6.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck6.TabIndex = 74
        '
        'afavcheck5
        '
        Me.afavcheck5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck5.BackgroundStyle.WordWrap = True
        Me.afavcheck5.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck5.Location = New System.Drawing.Point(33, 168)
        Me.afavcheck5.Name = "afavcheck5"
        Me.afavcheck5.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck5.TabIndex = 74
        '
        'afavcheck2
        '
        Me.afavcheck2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck2.BackgroundStyle.WordWrap = True
        Me.afavcheck2.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck2.Location = New System.Drawing.Point(33, 63)
        Me.afavcheck2.Name = "afavcheck2"
        Me.afavcheck2.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck2.TabIndex = 71
        '
        'afavcheck1
        '
        Me.afavcheck1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck1.BackgroundStyle.WordWrap = True
        Me.afavcheck1.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck1.Location = New System.Drawing.Point(33, 28)
        Me.afavcheck1.Name = "afavcheck1"
        Me.afavcheck1.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck1.TabIndex = 68
        '
        'afavcheck3
        '
        Me.afavcheck3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck3.BackgroundStyle.WordWrap = True
        Me.afavcheck3.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck3.Location = New System.Drawing.Point(33, 98)
        Me.afavcheck3.Name = "afavcheck3"
        Me.afavcheck3.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck3.TabIndex = 72
        '
        'afavcheck4
        '
        Me.afavcheck4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavcheck4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavcheck4.BackgroundStyle.WordWrap = True
        Me.afavcheck4.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavcheck4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavcheck4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavcheck4.Location = New System.Drawing.Point(33, 133)
        Me.afavcheck4.Name = "afavcheck4"
        Me.afavcheck4.Size = New System.Drawing.Size(24, 29)
        Me.afavcheck4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavcheck4.TabIndex = 73
        '
        'LabelX101
        '
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX101.Location = New System.Drawing.Point(155, 0)
        Me.LabelX101.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(100, 25)
        Me.LabelX101.TabIndex = 518
        Me.LabelX101.Text = "Min Odds"
        Me.LabelX101.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX102
        '
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX102.Location = New System.Drawing.Point(255, 0)
        Me.LabelX102.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(100, 25)
        Me.LabelX102.TabIndex = 519
        Me.LabelX102.Text = "Max Odds"
        Me.LabelX102.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX104
        '
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel75.SetColumnSpan(Me.LabelX104, 3)
        Me.LabelX104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX104.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX104.Location = New System.Drawing.Point(565, 0)
        Me.LabelX104.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(195, 25)
        Me.LabelX104.TabIndex = 521
        Me.LabelX104.Text = "Add Fav Rank ?"
        Me.LabelX104.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX105
        '
        Me.LabelX105.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel75.SetColumnSpan(Me.LabelX105, 3)
        Me.LabelX105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX105.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX105.Location = New System.Drawing.Point(0, 0)
        Me.LabelX105.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX105.Name = "LabelX105"
        Me.LabelX105.Size = New System.Drawing.Size(90, 25)
        Me.LabelX105.TabIndex = 520
        Me.LabelX105.Text = "Do Check ?"
        Me.LabelX105.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX100
        '
        Me.LabelX100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX100.Location = New System.Drawing.Point(90, 0)
        Me.LabelX100.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX100.Name = "LabelX100"
        Me.LabelX100.Size = New System.Drawing.Size(65, 25)
        Me.LabelX100.TabIndex = 517
        Me.LabelX100.Text = "Fav Rank"
        Me.LabelX100.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX92
        '
        Me.LabelX92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel75.SetColumnSpan(Me.LabelX92, 4)
        Me.LabelX92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX92.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX92.Location = New System.Drawing.Point(355, 0)
        Me.LabelX92.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(210, 25)
        Me.LabelX92.TabIndex = 520
        Me.LabelX92.Text = "Check % Chance Over Next Fav."
        Me.LabelX92.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx141
        '
        Me.PanelEx141.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx141.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel74.SetColumnSpan(Me.PanelEx141, 3)
        Me.PanelEx141.Controls.Add(Me.TableLayoutPanel76)
        Me.PanelEx141.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx141.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx141.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx141.Name = "PanelEx141"
        Me.PanelEx141.Size = New System.Drawing.Size(762, 30)
        Me.PanelEx141.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx141.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx141.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx141.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx141.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx141.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx141.Style.GradientAngle = 90
        Me.PanelEx141.TabIndex = 0
        '
        'TableLayoutPanel76
        '
        Me.TableLayoutPanel76.ColumnCount = 3
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel76.Controls.Add(Me.LabelX106, 0, 0)
        Me.TableLayoutPanel76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel76.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel76.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel76.Name = "TableLayoutPanel76"
        Me.TableLayoutPanel76.RowCount = 1
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel76.Size = New System.Drawing.Size(762, 30)
        Me.TableLayoutPanel76.TabIndex = 0
        '
        'LabelX106
        '
        Me.LabelX106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX106.ForeColor = System.Drawing.Color.White
        Me.LabelX106.Location = New System.Drawing.Point(3, 3)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.PaddingLeft = 5
        Me.LabelX106.Size = New System.Drawing.Size(250, 24)
        Me.LabelX106.TabIndex = 0
        Me.LabelX106.Text = "Favourite && Odds Builder"
        '
        'PanelEx142
        '
        Me.PanelEx142.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx142.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx142.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx142.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx142.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx142.Name = "PanelEx142"
        Me.PanelEx142.Size = New System.Drawing.Size(1, 309)
        Me.PanelEx142.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx142.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx142.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx142.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx142.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx142.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx142.Style.GradientAngle = 90
        Me.PanelEx142.TabIndex = 1
        '
        'PanelEx143
        '
        Me.PanelEx143.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx143.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx143.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx143.Location = New System.Drawing.Point(761, 30)
        Me.PanelEx143.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx143.Name = "PanelEx143"
        Me.PanelEx143.Size = New System.Drawing.Size(1, 309)
        Me.PanelEx143.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx143.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx143.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx143.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx143.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx143.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx143.Style.GradientAngle = 90
        Me.PanelEx143.TabIndex = 2
        '
        'PanelEx144
        '
        Me.PanelEx144.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx144.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx144.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx144.Location = New System.Drawing.Point(1, 339)
        Me.PanelEx144.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx144.Name = "PanelEx144"
        Me.PanelEx144.Size = New System.Drawing.Size(760, 1)
        Me.PanelEx144.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx144.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx144.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx144.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx144.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx144.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx144.Style.GradientAngle = 90
        Me.PanelEx144.TabIndex = 3
        '
        'favsettingstab
        '
        Me.favsettingstab.AttachedControl = Me.SuperTabControlPanel5
        Me.favsettingstab.GlobalItem = False
        Me.favsettingstab.Name = "favsettingstab"
        Me.favsettingstab.Symbol = ChrW(61794)
        Me.favsettingstab.SymbolColor = System.Drawing.Color.SteelBlue
        Me.favsettingstab.SymbolSize = 12.0!
        Me.favsettingstab.Text = "Fav. && Odds Builder"
        Me.favsettingstab.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'SuperTabControlPanel16
        '
        Me.SuperTabControlPanel16.Controls.Add(Me.Panel35)
        Me.SuperTabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel16.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel16.Name = "SuperTabControlPanel16"
        Me.SuperTabControlPanel16.Size = New System.Drawing.Size(782, 455)
        Me.SuperTabControlPanel16.TabIndex = 3
        Me.SuperTabControlPanel16.TabItem = Me.SuperTabItem17
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.TableLayoutPanel109)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel107)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel106)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel94)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel78)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel62)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel60)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel58)
        Me.Panel35.Controls.Add(Me.TableLayoutPanel50)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(40, 60, 40, 60)
        Me.Panel35.Size = New System.Drawing.Size(782, 455)
        Me.Panel35.TabIndex = 0
        '
        'TableLayoutPanel109
        '
        Me.TableLayoutPanel109.ColumnCount = 3
        Me.TableLayoutPanel109.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel109.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel109.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel109.Controls.Add(Me.Panel67, 1, 1)
        Me.TableLayoutPanel109.Controls.Add(Me.PanelEx195, 0, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.PanelEx196, 0, 1)
        Me.TableLayoutPanel109.Controls.Add(Me.PanelEx197, 2, 1)
        Me.TableLayoutPanel109.Controls.Add(Me.PanelEx199, 1, 2)
        Me.TableLayoutPanel109.Location = New System.Drawing.Point(428, 330)
        Me.TableLayoutPanel109.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel109.Name = "TableLayoutPanel109"
        Me.TableLayoutPanel109.RowCount = 3
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel109.Size = New System.Drawing.Size(348, 122)
        Me.TableLayoutPanel109.TabIndex = 524
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.White
        Me.Panel67.Controls.Add(Me.TableLayoutPanel110)
        Me.Panel67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel67.Location = New System.Drawing.Point(1, 25)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(346, 96)
        Me.Panel67.TabIndex = 0
        '
        'TableLayoutPanel110
        '
        Me.TableLayoutPanel110.ColumnCount = 6
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.Controls.Add(Me.autotime4v, 4, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.Line2, 3, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.LabelX141, 5, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.LabelX140, 2, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.autotime3v, 1, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.autousetime2c, 0, 2)
        Me.TableLayoutPanel110.Controls.Add(Me.LabelX139, 5, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.Line1, 3, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.autotime2v, 4, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.autousetimec, 0, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.autotime1v, 1, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.LabelX137, 2, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.LabelX142, 2, 1)
        Me.TableLayoutPanel110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel110.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel110.Name = "TableLayoutPanel110"
        Me.TableLayoutPanel110.RowCount = 3
        Me.TableLayoutPanel110.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel110.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.Size = New System.Drawing.Size(346, 96)
        Me.TableLayoutPanel110.TabIndex = 515
        '
        'autotime4v
        '
        Me.autotime4v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autotime4v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autotime4v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autotime4v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autotime4v.Location = New System.Drawing.Point(238, 64)
        Me.autotime4v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.autotime4v.MaxValue = 23
        Me.autotime4v.MinValue = 0
        Me.autotime4v.Name = "autotime4v"
        Me.autotime4v.ShowUpDown = True
        Me.autotime4v.Size = New System.Drawing.Size(44, 26)
        Me.autotime4v.TabIndex = 515
        Me.autotime4v.Value = 23
        '
        'Line2
        '
        Me.Line2.ForeColor = System.Drawing.Color.DarkGray
        Me.Line2.Location = New System.Drawing.Point(213, 61)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(14, 32)
        Me.Line2.TabIndex = 515
        Me.Line2.Text = "Line2"
        '
        'LabelX141
        '
        Me.LabelX141.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX141.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX141.Location = New System.Drawing.Point(288, 61)
        Me.LabelX141.Name = "LabelX141"
        Me.LabelX141.Size = New System.Drawing.Size(55, 32)
        Me.LabelX141.TabIndex = 515
        Me.LabelX141.Text = "Hours"
        '
        'LabelX140
        '
        Me.LabelX140.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX140.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX140.Location = New System.Drawing.Point(153, 61)
        Me.LabelX140.Name = "LabelX140"
        Me.LabelX140.Size = New System.Drawing.Size(54, 32)
        Me.LabelX140.TabIndex = 515
        Me.LabelX140.Text = "Hours"
        '
        'autotime3v
        '
        Me.autotime3v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autotime3v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autotime3v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autotime3v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autotime3v.Location = New System.Drawing.Point(103, 64)
        Me.autotime3v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.autotime3v.MaxValue = 23
        Me.autotime3v.MinValue = 0
        Me.autotime3v.Name = "autotime3v"
        Me.autotime3v.ShowUpDown = True
        Me.autotime3v.Size = New System.Drawing.Size(44, 26)
        Me.autotime3v.TabIndex = 515
        '
        'autousetime2c
        '
        Me.autousetime2c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autousetime2c.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autousetime2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autousetime2c.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autousetime2c.Location = New System.Drawing.Point(3, 61)
        Me.autousetime2c.Name = "autousetime2c"
        Me.autousetime2c.Size = New System.Drawing.Size(94, 32)
        Me.autousetime2c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autousetime2c.TabIndex = 515
        Me.autousetime2c.Text = "Use Time Criteria 2"
        '
        'LabelX139
        '
        Me.LabelX139.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX139.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX139.Location = New System.Drawing.Point(288, 3)
        Me.LabelX139.Name = "LabelX139"
        Me.LabelX139.Size = New System.Drawing.Size(55, 32)
        Me.LabelX139.TabIndex = 515
        Me.LabelX139.Text = "Hours"
        '
        'Line1
        '
        Me.Line1.ForeColor = System.Drawing.Color.DarkGray
        Me.Line1.Location = New System.Drawing.Point(213, 3)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(14, 32)
        Me.Line1.TabIndex = 5
        Me.Line1.Text = "Line1"
        '
        'autotime2v
        '
        Me.autotime2v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autotime2v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autotime2v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autotime2v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autotime2v.Location = New System.Drawing.Point(238, 6)
        Me.autotime2v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.autotime2v.MaxValue = 23
        Me.autotime2v.MinValue = 0
        Me.autotime2v.Name = "autotime2v"
        Me.autotime2v.ShowUpDown = True
        Me.autotime2v.Size = New System.Drawing.Size(44, 26)
        Me.autotime2v.TabIndex = 3
        Me.autotime2v.Value = 23
        '
        'autousetimec
        '
        Me.autousetimec.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autousetimec.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autousetimec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autousetimec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autousetimec.Location = New System.Drawing.Point(3, 3)
        Me.autousetimec.Name = "autousetimec"
        Me.autousetimec.Size = New System.Drawing.Size(94, 32)
        Me.autousetimec.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autousetimec.TabIndex = 0
        Me.autousetimec.Text = "Use Time Criteria 1"
        '
        'autotime1v
        '
        Me.autotime1v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autotime1v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autotime1v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autotime1v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autotime1v.Location = New System.Drawing.Point(103, 6)
        Me.autotime1v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.autotime1v.MaxValue = 23
        Me.autotime1v.MinValue = 0
        Me.autotime1v.Name = "autotime1v"
        Me.autotime1v.ShowUpDown = True
        Me.autotime1v.Size = New System.Drawing.Size(44, 26)
        Me.autotime1v.TabIndex = 1
        '
        'LabelX137
        '
        Me.LabelX137.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX137.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX137.Location = New System.Drawing.Point(153, 3)
        Me.LabelX137.Name = "LabelX137"
        Me.LabelX137.Size = New System.Drawing.Size(54, 32)
        Me.LabelX137.TabIndex = 6
        Me.LabelX137.Text = "Hours"
        '
        'LabelX142
        '
        Me.LabelX142.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX142.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX142.ForeColor = System.Drawing.Color.Black
        Me.LabelX142.Location = New System.Drawing.Point(153, 41)
        Me.LabelX142.Name = "LabelX142"
        Me.LabelX142.Size = New System.Drawing.Size(54, 14)
        Me.LabelX142.TabIndex = 516
        Me.LabelX142.Text = "OR"
        '
        'PanelEx195
        '
        Me.PanelEx195.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx195.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel109.SetColumnSpan(Me.PanelEx195, 3)
        Me.PanelEx195.Controls.Add(Me.LabelX135)
        Me.PanelEx195.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx195.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx195.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx195.Name = "PanelEx195"
        Me.PanelEx195.Size = New System.Drawing.Size(348, 25)
        Me.PanelEx195.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx195.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx195.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx195.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx195.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx195.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx195.Style.GradientAngle = 90
        Me.PanelEx195.TabIndex = 0
        '
        'LabelX135
        '
        Me.LabelX135.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX135.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX135.ForeColor = System.Drawing.Color.White
        Me.LabelX135.Location = New System.Drawing.Point(0, 0)
        Me.LabelX135.Name = "LabelX135"
        Me.LabelX135.PaddingLeft = 5
        Me.LabelX135.Size = New System.Drawing.Size(348, 25)
        Me.LabelX135.TabIndex = 0
        Me.LabelX135.Text = "GMT Time Must BE Equal to OR Between"
        '
        'PanelEx196
        '
        Me.PanelEx196.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx196.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx196.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx196.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx196.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx196.Name = "PanelEx196"
        Me.PanelEx196.Size = New System.Drawing.Size(1, 96)
        Me.PanelEx196.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx196.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx196.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx196.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx196.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx196.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx196.Style.GradientAngle = 90
        Me.PanelEx196.TabIndex = 1
        '
        'PanelEx197
        '
        Me.PanelEx197.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx197.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx197.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx197.Location = New System.Drawing.Point(347, 25)
        Me.PanelEx197.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx197.Name = "PanelEx197"
        Me.PanelEx197.Size = New System.Drawing.Size(1, 96)
        Me.PanelEx197.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx197.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx197.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx197.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx197.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx197.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx197.Style.GradientAngle = 90
        Me.PanelEx197.TabIndex = 2
        '
        'PanelEx199
        '
        Me.PanelEx199.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx199.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx199.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx199.Location = New System.Drawing.Point(1, 121)
        Me.PanelEx199.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx199.Name = "PanelEx199"
        Me.PanelEx199.Size = New System.Drawing.Size(346, 1)
        Me.PanelEx199.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx199.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx199.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx199.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx199.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx199.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx199.Style.GradientAngle = 90
        Me.PanelEx199.TabIndex = 3
        '
        'TableLayoutPanel107
        '
        Me.TableLayoutPanel107.ColumnCount = 3
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel107.Controls.Add(Me.Panel66, 1, 1)
        Me.TableLayoutPanel107.Controls.Add(Me.PanelEx191, 0, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.PanelEx192, 0, 1)
        Me.TableLayoutPanel107.Controls.Add(Me.PanelEx193, 2, 1)
        Me.TableLayoutPanel107.Controls.Add(Me.PanelEx194, 1, 2)
        Me.TableLayoutPanel107.Location = New System.Drawing.Point(5, 368)
        Me.TableLayoutPanel107.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel107.Name = "TableLayoutPanel107"
        Me.TableLayoutPanel107.RowCount = 3
        Me.TableLayoutPanel107.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel107.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel107.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel107.Size = New System.Drawing.Size(417, 84)
    End Sub
End Class
