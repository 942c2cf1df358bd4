Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.PanelEx66.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx66.Style.GradientAngle = 90
        Me.PanelEx66.TabIndex = 2
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.LabelX8, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.system3status, 1, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel26.TabIndex = 9
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(0, 0)
        Me.LabelX8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.PaddingLeft = 2
        Me.LabelX8.Size = New System.Drawing.Size(46, 31)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "Status :"
        '
        'system3status
        '
        Me.system3status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system3status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system3status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3status.Location = New System.Drawing.Point(46, 1)
        Me.system3status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system3status.Name = "system3status"
        Me.system3status.PaddingLeft = 2
        Me.system3status.Size = New System.Drawing.Size(88, 29)
        Me.system3status.TabIndex = 1
        Me.system3status.Text = "OFF"
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx6.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel64.SetRowSpan(Me.PanelEx6, 2)
        Me.PanelEx6.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx6.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 59
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.ButtonX14, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.system3button, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel19.TabIndex = 0
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX14.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX14.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX14.Symbol = "59576"
        Me.ButtonX14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX14.SymbolSize = 17.0!
        Me.ButtonX14.TabIndex = 0
        Me.ButtonX14.Text = "Series && Settings"
        '
        'system3button
        '
        Me.system3button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system3button.BackgroundImage = CType(resources.GetObject("system3button.BackgroundImage"), System.Drawing.Image)
        Me.system3button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system3button.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.system3button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system3button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3button.Location = New System.Drawing.Point(1, 1)
        Me.system3button.Margin = New System.Windows.Forms.Padding(1)
        Me.system3button.Name = "system3button"
        Me.system3button.ShowSubItems = False
        Me.system3button.Size = New System.Drawing.Size(108, 23)
        Me.system3button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.system3button.TabIndex = 1
        Me.system3button.Text = "Level/Perc."
        Me.system3button.TextColor = System.Drawing.Color.White
        '
        'PanelEx69
        '
        Me.PanelEx69.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx69.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx69.Controls.Add(Me.TableLayoutPanel17)
        Me.PanelEx69.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx69.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx69.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx69.Name = "PanelEx69"
        Me.PanelEx69.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx69.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx69.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx69.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx69.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx69.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx69.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx69.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx69.Style.GradientAngle = 90
        Me.PanelEx69.TabIndex = 1
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.system3next, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX27, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx21, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel17.TabIndex = 11
        '
        'system3next
        '
        Me.system3next.BackColor = System.Drawing.Color.Transparent
        Me.system3next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system3next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system3next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system3next.Location = New System.Drawing.Point(120, 0)
        Me.system3next.Margin = New System.Windows.Forms.Padding(0)
        Me.system3next.Name = "system3next"
        Me.system3next.PaddingLeft = 3
        Me.system3next.Size = New System.Drawing.Size(128, 24)
        Me.system3next.TabIndex = 13
        Me.system3next.Text = "Pending Result"
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.ForeColor = System.Drawing.Color.Black
        Me.LabelX27.Location = New System.Drawing.Point(35, 0)
        Me.LabelX27.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(85, 24)
        Me.LabelX27.TabIndex = 11
        Me.LabelX27.Text = "Next Stake:"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx21.Controls.Add(Me.l3)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx21.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 88
        '
        'l3
        '
        Me.l3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.l3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.Location = New System.Drawing.Point(0, 0)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(32, 22)
        Me.l3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.l3.Symbol = ChrW(&HF0C1)
        Me.l3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l3.SymbolSize = 15.0!
        Me.l3.TabIndex = 12
        '
        'PanelEx64
        '
        Me.PanelEx64.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx64.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx64.Controls.Add(Me.TableLayoutPanel45)
        Me.PanelEx64.Controls.Add(Me.PanelEx82)
        Me.PanelEx64.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx64.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx64.Name = "PanelEx64"
        Me.PanelEx64.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx64.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx64.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx64.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx64.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx64.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx64.Style.GradientAngle = 90
        Me.PanelEx64.TabIndex = 4
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 2
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.PanelEx70, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.PanelEx74, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.PanelEx78, 0, 1)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 2
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel45.TabIndex = 128
        '
        'PanelEx70
        '
        Me.PanelEx70.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx70.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx70.Controls.Add(Me.ButtonX52)
        Me.PanelEx70.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx70.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx70.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx70.Name = "PanelEx70"
        Me.PanelEx70.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx70.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx70.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx70.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx70.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx70.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx70.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx70.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx70.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx70.Style.GradientAngle = 90
        Me.PanelEx70.TabIndex = 127
        '
        'ButtonX52
        '
        Me.ButtonX52.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX52.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX52.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX52.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX52.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX52.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX52.Name = "ButtonX52"
        Me.ButtonX52.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX52.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX52.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX52.Symbol = ChrW(&HF14A)
        Me.ButtonX52.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX52.SymbolSize = 15.0!
        Me.ButtonX52.TabIndex = 0
        Me.ButtonX52.Text = "Selections"
        '
        'PanelEx74
        '
        Me.PanelEx74.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx74.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx74.Controls.Add(Me.TableLayoutPanel47)
        Me.PanelEx74.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx74.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx74.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx74.Name = "PanelEx74"
        Me.PanelEx74.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx74.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx74.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx74.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx74.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx74.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx74.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx74.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx74.Style.GradientAngle = 90
        Me.PanelEx74.TabIndex = 123
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.ColumnCount = 2
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.LabelX31, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.master3s, 1, 0)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel47.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 1
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel47.TabIndex = 9
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.ForeColor = System.Drawing.Color.Black
        Me.LabelX31.Location = New System.Drawing.Point(0, 0)
        Me.LabelX31.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.PaddingLeft = 2
        Me.LabelX31.Size = New System.Drawing.Size(46, 1)
        Me.LabelX31.TabIndex = 0
        Me.LabelX31.Text = "Status :"
        '
        'master3s
        '
        Me.master3s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master3s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master3s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master3s.Location = New System.Drawing.Point(51, 5)
        Me.master3s.Margin = New System.Windows.Forms.Padding(5)
        Me.master3s.Name = "master3s"
        Me.master3s.PaddingLeft = 2
        Me.master3s.Size = New System.Drawing.Size(19, 1)
        Me.master3s.TabIndex = 1
        Me.master3s.Text = "OFF"
        '
        'PanelEx78
        '
        Me.PanelEx78.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx78.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel45.SetColumnSpan(Me.PanelEx78, 2)
        Me.PanelEx78.Controls.Add(Me.TableLayoutPanel97)
        Me.PanelEx78.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx78.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx78.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx78.Name = "PanelEx78"
        Me.PanelEx78.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx78.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx78.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx78.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx78.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx78.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx78.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx78.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx78.Style.GradientAngle = 90
        Me.PanelEx78.TabIndex = 116
        '
        'TableLayoutPanel97
        '
        Me.TableLayoutPanel97.ColumnCount = 2
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel97.Controls.Add(Me.ButtonX36, 0, 0)
        Me.TableLayoutPanel97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel97.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel97.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel97.Name = "TableLayoutPanel97"
        Me.TableLayoutPanel97.RowCount = 1
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel97.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel97.TabIndex = 71
        '
        'ButtonX36
        '
        Me.ButtonX36.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX36.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX36.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX36.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX36.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX36.Name = "ButtonX36"
        Me.ButtonX36.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX36.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX36.Symbol = ChrW(&HF127)
        Me.ButtonX36.SymbolColor = System.Drawing.Color.White
        Me.ButtonX36.SymbolSize = 14.0!
        Me.ButtonX36.TabIndex = 12
        Me.ButtonX36.Text = "Unlink"
        Me.ButtonX36.TextColor = System.Drawing.Color.White
        '
        'PanelEx82
        '
        Me.PanelEx82.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx82.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx82.Controls.Add(Me.TableLayoutPanel48)
        Me.PanelEx82.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx82.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx82.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx82.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx82.Name = "PanelEx82"
        Me.PanelEx82.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx82.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx82.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx82.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx82.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx82.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx82.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx82.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx82.Style.GradientAngle = 90
        Me.PanelEx82.TabIndex = 5
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.ColumnCount = 3
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.LabelX33, 1, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.system3lm, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.master3l, 2, 0)
        Me.TableLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel48.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 1
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel48.TabIndex = 0
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX33.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX33.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX33.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(5, 0)
        Me.LabelX33.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX33, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.LabelX33.TabIndex = 62
        Me.LabelX33.Text = "Linked >>"
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system3lm
        '
        Me.system3lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system3lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system3lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system3lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system3lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system3lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system3lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3lm.ForeColor = System.Drawing.Color.Black
        Me.system3lm.Location = New System.Drawing.Point(0, 0)
        Me.system3lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system3lm.Name = "system3lm"
        Me.system3lm.Size = New System.Drawing.Size(4, 28)
        Me.system3lm.TabIndex = 0
        Me.system3lm.Text = "System 3"
        Me.system3lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master3l
        '
        Me.master3l.BackColor = System.Drawing.Color.Transparent
        Me.master3l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master3l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master3l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master3l.Location = New System.Drawing.Point(78, 3)
        Me.master3l.Name = "master3l"
        Me.master3l.Size = New System.Drawing.Size(69, 22)
        Me.master3l.TabIndex = 1
        Me.master3l.Text = "System3"
        '
        'PanelEx37
        '
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx37.Controls.Add(Me.NonFlickerSplitContainer2)
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx37.Location = New System.Drawing.Point(249, 0)
        Me.PanelEx37.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx37.Size = New System.Drawing.Size(249, 83)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx37.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 4
        '
        'NonFlickerSplitContainer2
        '
        Me.NonFlickerSplitContainer2.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer2.Name = "NonFlickerSplitContainer2"
        Me.NonFlickerSplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer2.Panel1
        '
        Me.NonFlickerSplitContainer2.Panel1.Controls.Add(Me.singlepanel2)
        '
        'NonFlickerSplitContainer2.Panel2
        '
        Me.NonFlickerSplitContainer2.Panel2.Controls.Add(Me.PanelEx48)
        Me.NonFlickerSplitContainer2.Panel2Collapsed = True
        Me.NonFlickerSplitContainer2.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer2.SplitterDistance = 41
        Me.NonFlickerSplitContainer2.SplitterIncrement = 100
        Me.NonFlickerSplitContainer2.SplitterWidth = 1
        Me.NonFlickerSplitContainer2.TabIndex = 73
        '
        'singlepanel2
        '
        Me.singlepanel2.ColumnCount = 1
        Me.singlepanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.singlepanel2.Controls.Add(Me.TableLayoutPanel46, 0, 0)
        Me.singlepanel2.Controls.Add(Me.PanelEx63, 0, 1)
        Me.singlepanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel2.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel2.Name = "singlepanel2"
        Me.singlepanel2.RowCount = 2
        Me.singlepanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.singlepanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.singlepanel2.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel2.TabIndex = 64
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 2
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.PanelEx60, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.PanelEx62, 0, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.PanelEx4, 1, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 2
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel46.TabIndex = 63
        '
        'PanelEx60
        '
        Me.PanelEx60.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx60.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx60.Controls.Add(Me.TableLayoutPanel62)
        Me.PanelEx60.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx60.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx60.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx60.Name = "PanelEx60"
        Me.PanelEx60.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx60.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx60.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx60.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx60.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx60.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx60.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx60.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx60.Style.GradientAngle = 90
        Me.PanelEx60.TabIndex = 1
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.ColumnCount = 2
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.system2l, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.switch2, 1, 0)
        Me.TableLayoutPanel62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel62.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 1
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel62.TabIndex = 0
        '
        'system2l
        '
        Me.system2l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system2l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system2l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system2l.BackgroundStyle.BorderBottomWidth = 1
        Me.system2l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system2l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system2l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2l.ForeColor = System.Drawing.Color.Black
        Me.system2l.Location = New System.Drawing.Point(0, 0)
        Me.system2l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system2l.Name = "system2l"
        Me.system2l.Size = New System.Drawing.Size(74, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system2l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.system2l.TabIndex = 0
        Me.system2l.Text = "System 2"
        Me.system2l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'switch2
        '
        Me.switch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch2.Location = New System.Drawing.Point(77, 3)
        Me.switch2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch2.Name = "switch2"
        Me.switch2.Size = New System.Drawing.Size(56, 22)
        Me.switch2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.switch2.TabIndex = 4
        '
        'PanelEx62
        '
        Me.PanelEx62.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx62.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx62.Controls.Add(Me.TableLayoutPanel15)
        Me.PanelEx62.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx62.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx62.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx62.Name = "PanelEx62"
        Me.PanelEx62.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx62.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx62.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx62.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx62.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx62.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx62.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx62.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx62.Style.GradientAngle = 90
        Me.PanelEx62.TabIndex = 2
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.LabelX6, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.system2status, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel15.TabIndex = 9
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(0, 0)
        Me.LabelX6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.PaddingLeft = 2
        Me.LabelX6.Size = New System.Drawing.Size(46, 31)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "Status :"
        '
        'system2status
        '
        Me.system2status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system2status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system2status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2status.Location = New System.Drawing.Point(46, 1)
        Me.system2status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system2status.Name = "system2status"
        Me.system2status.PaddingLeft = 2
        Me.system2status.Size = New System.Drawing.Size(88, 29)
        Me.system2status.TabIndex = 1
        Me.system2status.Text = "OFF"
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel18)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel46.SetRowSpan(Me.PanelEx4, 2)
        Me.PanelEx4.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 55
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.ButtonX13, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.system2button, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX13.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX13.Symbol = "59576"
        Me.ButtonX13.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX13.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX13.SymbolSize = 17.0!
        Me.ButtonX13.TabIndex = 0
        Me.ButtonX13.Text = "Series && Settings"
        '
        'system2button
        '
        Me.system2button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system2button.BackgroundImage = CType(resources.GetObject("system2button.BackgroundImage"), System.Drawing.Image)
        Me.system2button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system2button.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.system2button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system2button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2button.Location = New System.Drawing.Point(1, 1)
        Me.system2button.Margin = New System.Windows.Forms.Padding(1)
        Me.system2button.Name = "system2button"
        Me.system2button.ShowSubItems = False
        Me.system2button.Size = New System.Drawing.Size(108, 23)
        Me.system2button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.system2button.TabIndex = 1
        Me.system2button.Text = "Level/Perc."
        Me.system2button.TextColor = System.Drawing.Color.White
        '
        'PanelEx63
        '
        Me.PanelEx63.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx63.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx63.Controls.Add(Me.TableLayoutPanel11)
        Me.PanelEx63.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx63.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx63.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx63.Name = "PanelEx63"
        Me.PanelEx63.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx63.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx63.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx63.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx63.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx63.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx63.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx63.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx63.Style.GradientAngle = 90
        Me.PanelEx63.TabIndex = 1
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    End Sub

End Class
