Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.TableLayoutPanel79.TabIndex = 63
        'PanelEx15
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.TableLayoutPanel29)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(138, 0)
        Me.PanelEx15.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel79.SetRowSpan(Me.PanelEx15, 2)
        Me.PanelEx15.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Left, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 79
        'TableLayoutPanel29
        Me.TableLayoutPanel29.ColumnCount = 1
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.ButtonX20, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.system8button, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 2
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel29.TabIndex = 0
        'ButtonX20
        Me.ButtonX20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX20.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX20.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX20.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX20.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX20.Name = "ButtonX20"
        Me.ButtonX20.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX20.Symbol = "59576"
        Me.ButtonX20.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX20.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX20.SymbolSize = 17.0!
        Me.ButtonX20.TabIndex = 0
        Me.ButtonX20.Text = "Series && Settings"
        'system8button
        Me.system8button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system8button.BackgroundImage = CType(resources.GetObject("system8button.BackgroundImage"), System.Drawing.Image)
        Me.system8button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system8button.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.system8button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system8button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8button.Location = New System.Drawing.Point(1, 1)
        Me.system8button.Margin = New System.Windows.Forms.Padding(1)
        Me.system8button.Name = "system8button"
        Me.system8button.ShowSubItems = False
        Me.system8button.Size = New System.Drawing.Size(108, 23)
        Me.system8button.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.system8button.TabIndex = 1
        Me.system8button.Text = "Level/Perc."
        Me.system8button.TextColor = System.Drawing.Color.White
        'PanelEx87
        Me.PanelEx87.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx87.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx87.Controls.Add(Me.TableLayoutPanel80)
        Me.PanelEx87.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx87.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx87.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx87.Name = "PanelEx87"
        Me.PanelEx87.Size = New System.Drawing.Size(138, 28)
        Me.PanelEx87.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx87.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx87.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx87.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx87.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx87.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Bottom, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx87.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx87.Style.GradientAngle = 90
        Me.PanelEx87.TabIndex = 1
        'TableLayoutPanel80
        Me.TableLayoutPanel80.ColumnCount = 2
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel80.Controls.Add(Me.system8l, 0, 0)
        Me.TableLayoutPanel80.Controls.Add(Me.switch8, 1, 0)
        Me.TableLayoutPanel80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel80.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel80.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel80.Name = "TableLayoutPanel80"
        Me.TableLayoutPanel80.RowCount = 1
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel80.Size = New System.Drawing.Size(138, 28)
        Me.TableLayoutPanel80.TabIndex = 0
        'system8l
        Me.system8l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system8l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system8l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system8l.BackgroundStyle.BorderBottomWidth = 1
        Me.system8l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system8l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system8l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8l.ForeColor = System.Drawing.Color.Black
        Me.system8l.Location = New System.Drawing.Point(0, 0)
        Me.system8l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system8l.Name = "system8l"
        Me.system8l.Size = New System.Drawing.Size(77, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system8l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.system8l.TabIndex = 0
        Me.system8l.Text = "System 8"
        Me.system8l.TextAlignment = System.Drawing.StringAlignment.Center
        'switch8
        Me.switch8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch8.Location = New System.Drawing.Point(80, 3)
        Me.switch8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch8.Name = "switch8"
        Me.switch8.Size = New System.Drawing.Size(56, 22)
        Me.switch8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.switch8.TabIndex = 1
        'PanelEx88
        Me.PanelEx88.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx88.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx88.Controls.Add(Me.TableLayoutPanel60)
        Me.PanelEx88.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx88.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx88.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx88.Name = "PanelEx88"
        Me.PanelEx88.Size = New System.Drawing.Size(138, 31)
        Me.PanelEx88.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx88.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx88.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx88.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx88.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx88.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.None, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx88.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx88.Style.GradientAngle = 90
        Me.PanelEx88.TabIndex = 2
        'TableLayoutPanel60
        Me.TableLayoutPanel60.ColumnCount = 2
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel60.Controls.Add(Me.LabelX51, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.system8status, 1, 0)
        Me.TableLayoutPanel60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel60.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        Me.TableLayoutPanel60.RowCount = 1
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(138, 31)
        Me.TableLayoutPanel60.TabIndex = 9
        'LabelX51
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.ForeColor = System.Drawing.Color.Black
        Me.LabelX51.Location = New System.Drawing.Point(0, 0)
        Me.LabelX51.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.PaddingLeft = 2
        Me.LabelX51.Size = New System.Drawing.Size(46, 31)
        Me.LabelX51.TabIndex = 0
        Me.LabelX51.Text = "Status :"
        'system8status
        Me.system8status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system8status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system8status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8status.Location = New System.Drawing.Point(46, 1)
        Me.system8status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system8status.Name = "system8status"
        Me.system8status.PaddingLeft = 2
        Me.system8status.Size = New System.Drawing.Size(91, 29)
        Me.system8status.TabIndex = 1
        Me.system8status.Text = "OFF"
        'PanelEx89
        Me.PanelEx89.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx89.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx89.Controls.Add(Me.TableLayoutPanel61)
        Me.PanelEx89.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx89.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx89.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx89.Name = "PanelEx89"
        Me.PanelEx89.Size = New System.Drawing.Size(251, 24)
        Me.PanelEx89.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx89.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx89.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx89.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx89.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx89.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Right, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx89.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx89.Style.GradientAngle = 90
        Me.PanelEx89.TabIndex = 1
        'TableLayoutPanel61
        Me.TableLayoutPanel61.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel61.ColumnCount = 3
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.PanelEx22, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.system8next, 2, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelX54, 1, 0)
        Me.TableLayoutPanel61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel61.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 1
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(251, 24)
        Me.TableLayoutPanel61.TabIndex = 11
        'PanelEx22
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx22.Controls.Add(Me.l8)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx22.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 92
        'l8
        Me.l8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.l8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l8.Location = New System.Drawing.Point(0, 0)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(32, 22)
        Me.l8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.l8.Symbol = ChrW(&HF0C1)
        Me.l8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l8.SymbolSize = 15.0!
        Me.l8.TabIndex = 12
        'system8next
        Me.system8next.BackColor = System.Drawing.Color.Transparent
        Me.system8next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system8next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system8next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system8next.Location = New System.Drawing.Point(121, 0)
        Me.system8next.Margin = New System.Windows.Forms.Padding(0)
        Me.system8next.Name = "system8next"
        Me.system8next.PaddingLeft = 3
        Me.system8next.Size = New System.Drawing.Size(130, 24)
        Me.system8next.TabIndex = 13
        Me.system8next.Text = "Pending Result"
        'LabelX54
        Me.LabelX54.BackColor = System.Drawing.Color.Transparent
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX54.ForeColor = System.Drawing.Color.Black
        Me.LabelX54.Location = New System.Drawing.Point(35, 0)
        Me.LabelX54.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(86, 24)
        Me.LabelX54.TabIndex = 11
        Me.LabelX54.Text = "Next Stake:"
        Me.LabelX54.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx109
        Me.PanelEx109.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx109.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx109.Controls.Add(Me.TableLayoutPanel85)
        Me.PanelEx109.Controls.Add(Me.PanelEx113)
        Me.PanelEx109.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx109.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx109.Name = "PanelEx109"
        Me.PanelEx109.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx109.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx109.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx109.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx109.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx109.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx109.Style.GradientAngle = 90
        Me.PanelEx109.TabIndex = 4
        'TableLayoutPanel85
        Me.TableLayoutPanel85.ColumnCount = 2
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx110, 1, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx111, 0, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx112, 0, 1)
        Me.TableLayoutPanel85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel85.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        Me.TableLayoutPanel85.RowCount = 2
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel85.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel85.TabIndex = 128
        'PanelEx110
        Me.PanelEx110.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx110.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx110.Controls.Add(Me.ButtonX62)
        Me.PanelEx110.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx110.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx110.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx110.Name = "PanelEx110"
        Me.PanelEx110.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx110.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx110.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx110.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx110.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx110.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx110.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx110.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Left, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx110.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx110.Style.GradientAngle = 90
        Me.PanelEx110.TabIndex = 127
        'ButtonX62
        Me.ButtonX62.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX62.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX62.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX62.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX62.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX62.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX62.Name = "ButtonX62"
        Me.ButtonX62.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX62.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX62.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX62.Symbol = ChrW(&HF14A)
        Me.ButtonX62.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX62.SymbolSize = 15.0!
        Me.ButtonX62.TabIndex = 0
        Me.ButtonX62.Text = "Selections"
        'PanelEx111
        Me.PanelEx111.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx111.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx111.Controls.Add(Me.TableLayoutPanel86)
        Me.PanelEx111.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx111.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx111.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx111.Name = "PanelEx111"
        Me.PanelEx111.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx111.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx111.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx111.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx111.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx111.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx111.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.None, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx111.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx111.Style.GradientAngle = 90
        Me.PanelEx111.TabIndex = 123
        'TableLayoutPanel86
        Me.TableLayoutPanel86.ColumnCount = 2
        Me.TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel86.Controls.Add(Me.LabelX63, 0, 0)
        Me.TableLayoutPanel86.Controls.Add(Me.master8s, 1, 0)
        Me.TableLayoutPanel86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel86.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel86.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel86.Name = "TableLayoutPanel86"
        Me.TableLayoutPanel86.RowCount = 1
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel86.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel86.TabIndex = 9
        'LabelX63
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX63.ForeColor = System.Drawing.Color.Black
        Me.LabelX63.Location = New System.Drawing.Point(0, 0)
        Me.LabelX63.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.PaddingLeft = 2
        Me.LabelX63.Size = New System.Drawing.Size(46, 1)
        Me.LabelX63.TabIndex = 0
        Me.LabelX63.Text = "Status :"
        'master8s
        Me.master8s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master8s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master8s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master8s.Location = New System.Drawing.Point(51, 5)
        Me.master8s.Margin = New System.Windows.Forms.Padding(5)
        Me.master8s.Name = "master8s"
        Me.master8s.PaddingLeft = 2
        Me.master8s.Size = New System.Drawing.Size(19, 1)
        Me.master8s.TabIndex = 1
        Me.master8s.Text = "OFF"
        'PanelEx112
        Me.PanelEx112.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx112.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel85.SetColumnSpan(Me.PanelEx112, 2)
        Me.PanelEx112.Controls.Add(Me.TableLayoutPanel92)
        Me.PanelEx112.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx112.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx112.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx112.Name = "PanelEx112"
        Me.PanelEx112.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx112.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx112.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx112.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx112.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx112.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx112.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Right, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx112.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx112.Style.GradientAngle = 90
        Me.PanelEx112.TabIndex = 116
        'TableLayoutPanel92
        Me.TableLayoutPanel92.ColumnCount = 2
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel92.Controls.Add(Me.ButtonX41, 0, 0)
        Me.TableLayoutPanel92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel92.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel92.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel92.Name = "TableLayoutPanel92"
        Me.TableLayoutPanel92.RowCount = 1
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel92.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel92.TabIndex = 66
        'ButtonX41
        Me.ButtonX41.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX41.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX41.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX41.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX41.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX41.Name = "ButtonX41"
        Me.ButtonX41.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX41.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX41.Symbol = ChrW(&HF127)
        Me.ButtonX41.SymbolColor = System.Drawing.Color.White
        Me.ButtonX41.SymbolSize = 14.0!
        Me.ButtonX41.TabIndex = 12
        Me.ButtonX41.Text = "Unlink"
        Me.ButtonX41.TextColor = System.Drawing.Color.White
        'PanelEx113
        Me.PanelEx113.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx113.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx113.Controls.Add(Me.TableLayoutPanel87)
        Me.PanelEx113.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx113.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx113.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx113.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx113.Name = "PanelEx113"
        Me.PanelEx113.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx113.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx113.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx113.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx113.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx113.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx113.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Bottom, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx113.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx113.Style.GradientAngle = 90
        Me.PanelEx113.TabIndex = 5
        'TableLayoutPanel87
        Me.TableLayoutPanel87.ColumnCount = 3
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel87.Controls.Add(Me.LabelX65, 1, 0)
        Me.TableLayoutPanel87.Controls.Add(Me.system8lm, 0, 0)
        Me.TableLayoutPanel87.Controls.Add(Me.master8l, 2, 0)
        Me.TableLayoutPanel87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel87.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel87.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel87.Name = "TableLayoutPanel87"
        Me.TableLayoutPanel87.RowCount = 1
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel87.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel87.TabIndex = 0
        'LabelX65
        Me.LabelX65.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX65.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX65.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX65.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX65.ForeColor = System.Drawing.Color.Black
        Me.LabelX65.Location = New System.Drawing.Point(5, 0)
        Me.LabelX65.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX65, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.LabelX65.TabIndex = 62
        Me.LabelX65.Text = "Linked >>"
        Me.LabelX65.TextAlignment = System.Drawing.StringAlignment.Center
        'system8lm
        Me.system8lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system8lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system8lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system8lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system8lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system8lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system8lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8lm.ForeColor = System.Drawing.Color.Black
        Me.system8lm.Location = New System.Drawing.Point(0, 0)
        Me.system8lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system8lm.Name = "system8lm"
        Me.system8lm.Size = New System.Drawing.Size(4, 28)
        Me.system8lm.TabIndex = 0
        Me.system8lm.Text = "System 8"
        Me.system8lm.TextAlignment = System.Drawing.StringAlignment.Center
        'master8l
        Me.master8l.BackColor = System.Drawing.Color.Transparent
        Me.master8l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master8l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master8l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master8l.Location = New System.Drawing.Point(78, 3)
        Me.master8l.Name = "master8l"
        Me.master8l.Size = New System.Drawing.Size(69, 22)
        Me.master8l.TabIndex = 1
        Me.master8l.Text = "System8"
        'Panel1
        Me.Panel1.Controls.Add(Me.bottompanel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 216)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1003, 507)
        Me.Panel1.TabIndex = 1
        'bottompanel
        Me.bottompanel.ColumnCount = 1
        Me.bottompanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.bottompanel.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.bottompanel.Controls.Add(Me.TableLayoutPanel27, 0, 0)
        Me.bottompanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bottompanel.Location = New System.Drawing.Point(0, 0)
        Me.bottompanel.Margin = New System.Windows.Forms.Padding(0)
        Me.bottompanel.Name = "bottompanel"
        Me.bottompanel.RowCount = 3
        Me.bottompanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.bottompanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.bottompanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.bottompanel.Size = New System.Drawing.Size(1003, 507)
        Me.bottompanel.TabIndex = 0
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.PanelEx11, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PanelEx12, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PanelEx13, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PanelEx14, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TabControl1, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(2, 287)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(2, 0, 3, 4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(998, 216)
        Me.TableLayoutPanel4.TabIndex = 66
        'PanelEx11
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel4.SetColumnSpan(Me.PanelEx11, 3)
        Me.PanelEx11.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(998, 28)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 0
        'TableLayoutPanel8
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel8.ColumnCount = 16
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonX32, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.zoneoffset, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelX10, 10, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelX35, 13, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.daysprofittext, 14, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.zoneadjust, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.updown, 15, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.daycom, 7, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelX13, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonX33, 8, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel90, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(998, 28)
        Me.TableLayoutPanel8.TabIndex = 10
        'ButtonX32
        Me.ButtonX32.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX32.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX32.Location = New System.Drawing.Point(83, 3)
        Me.ButtonX32.Name = "ButtonX32"
        Me.ButtonX32.Size = New System.Drawing.Size(69, 22)
        Me.ButtonX32.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX32.TabIndex = 14
        Me.ButtonX32.Text = "Time Offset :"
        'zoneoffset
        Me.zoneoffset.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.zoneoffset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zoneoffset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zoneoffset.ForeColor = System.Drawing.Color.Black
        Me.zoneoffset.Location = New System.Drawing.Point(158, 3)
        Me.zoneoffset.Name = "zoneoffset"
        Me.zoneoffset.Size = New System.Drawing.Size(24, 22)
        Me.zoneoffset.TabIndex = 14
        Me.zoneoffset.Text = "0"
        'LabelX10
        Me.LabelX10.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX10.BackgroundStyle.BorderLeftColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelX10.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(464, 0)
        Me.LabelX10.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(244, 28)
        Me.LabelX10.TabIndex = 9
        Me.LabelX10.Text = "Record of Today's Bets"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX35
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        Me.LabelX35.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX35.BackgroundStyle.BorderLeftColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelX35.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX35.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX35.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.ForeColor = System.Drawing.Color.Black
        Me.LabelX35.Location = New System.Drawing.Point(779, 1)
        Me.LabelX35.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(138, 26)
        Me.LabelX35.TabIndex = 10
        Me.LabelX35.Text = "All Today's Bets Profit"
        Me.LabelX35.TextAlignment = System.Drawing.StringAlignment.Center
        'daysprofittext
        Me.daysprofittext.BackColor = System.Drawing.Color.Transparent
        Me.daysprofittext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daysprofittext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daysprofittext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daysprofittext.Location = New System.Drawing.Point(919, 1)
        Me.daysprofittext.Margin = New System.Windows.Forms.Padding(1)
        Me.daysprofittext.Name = "daysprofittext"
        Me.daysprofittext.Size = New System.Drawing.Size(58, 26)
        Me.daysprofittext.TabIndex = 11
        Me.daysprofittext.Text = "0"
        'zoneadjust
        Me.zoneadjust.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.zoneadjust.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.zoneadjust.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.zoneadjust.BackgroundStyle.BorderRightColor = System.Drawing.SystemColors.ActiveCaption
    End Sub

End Class
