Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.PanelEx20, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.system2next, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelX7, 1, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel11.TabIndex = 52
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx20.Controls.Add(Me.l2)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx20.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 84
        '
        'l2
        '
        Me.l2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.l2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l2.Location = New System.Drawing.Point(0, 0)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(32, 22)
        Me.l2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.l2.Symbol = ChrW(&HF0C1)
        Me.l2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l2.SymbolSize = 15.0!
        Me.l2.TabIndex = 12
        '
        'system2next
        '
        Me.system2next.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.system2next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system2next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system2next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system2next.Location = New System.Drawing.Point(120, 0)
        Me.system2next.Margin = New System.Windows.Forms.Padding(0)
        Me.system2next.Name = "system2next"
        Me.system2next.PaddingLeft = 3
        Me.system2next.Size = New System.Drawing.Size(128, 24)
        Me.system2next.TabIndex = 13
        Me.system2next.Text = "Pending Result"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(35, 0)
        Me.LabelX7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(85, 24)
        Me.LabelX7.TabIndex = 11
        Me.LabelX7.Text = "Next Stake:"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx48
        '
        Me.PanelEx48.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx48.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx48.Controls.Add(Me.TableLayoutPanel38)
        Me.PanelEx48.Controls.Add(Me.PanelEx59)
        Me.PanelEx48.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx48.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx48.Name = "PanelEx48"
        Me.PanelEx48.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx48.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx48.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx48.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx48.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx48.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx48.Style.GradientAngle = 90
        Me.PanelEx48.TabIndex = 4
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 2
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.PanelEx49, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.PanelEx50, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.PanelEx51, 0, 1)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 2
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel38.TabIndex = 128
        '
        'PanelEx49
        '
        Me.PanelEx49.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx49.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx49.Controls.Add(Me.ButtonX42)
        Me.PanelEx49.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx49.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx49.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx49.Name = "PanelEx49"
        Me.PanelEx49.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx49.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx49.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx49.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx49.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx49.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx49.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx49.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx49.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx49.Style.GradientAngle = 90
        Me.PanelEx49.TabIndex = 127
        '
        'ButtonX42
        '
        Me.ButtonX42.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX42.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX42.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX42.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX42.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX42.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX42.Name = "ButtonX42"
        Me.ButtonX42.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX42.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX42.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX42.Symbol = ChrW(&HF14A)
        Me.ButtonX42.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX42.SymbolSize = 15.0!
        Me.ButtonX42.TabIndex = 0
        Me.ButtonX42.Text = "Selections"
        '
        'PanelEx50
        '
        Me.PanelEx50.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx50.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx50.Controls.Add(Me.TableLayoutPanel40)
        Me.PanelEx50.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx50.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx50.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx50.Name = "PanelEx50"
        Me.PanelEx50.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx50.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx50.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx50.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx50.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx50.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx50.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx50.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx50.Style.GradientAngle = 90
        Me.PanelEx50.TabIndex = 123
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.ColumnCount = 2
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.LabelX16, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.master2s, 1, 0)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 1
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel40.TabIndex = 9
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX16.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(0, 0)
        Me.LabelX16.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.PaddingLeft = 2
        Me.LabelX16.Size = New System.Drawing.Size(46, 1)
        Me.LabelX16.TabIndex = 0
        Me.LabelX16.Text = "Status :"
        '
        'master2s
        '
        Me.master2s.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.master2s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master2s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master2s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master2s.Location = New System.Drawing.Point(51, 5)
        Me.master2s.Margin = New System.Windows.Forms.Padding(5)
        Me.master2s.Name = "master2s"
        Me.master2s.PaddingLeft = 2
        Me.master2s.Size = New System.Drawing.Size(19, 1)
        Me.master2s.TabIndex = 1
        Me.master2s.Text = "OFF"
        '
        'PanelEx51
        '
        Me.PanelEx51.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx51.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel38.SetColumnSpan(Me.PanelEx51, 2)
        Me.PanelEx51.Controls.Add(Me.TableLayoutPanel89)
        Me.PanelEx51.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx51.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx51.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx51.Name = "PanelEx51"
        Me.PanelEx51.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx51.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx51.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx51.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx51.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx51.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx51.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx51.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx51.Style.GradientAngle = 90
        Me.PanelEx51.TabIndex = 116
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.ColumnCount = 2
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.Controls.Add(Me.ButtonX35, 0, 0)
        Me.TableLayoutPanel89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel89.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel89.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        Me.TableLayoutPanel89.RowCount = 1
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel89.TabIndex = 63
        '
        'ButtonX35
        '
        Me.ButtonX35.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX35.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX35.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX35.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX35.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX35.Name = "ButtonX35"
        Me.ButtonX35.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX35.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX35.Symbol = ChrW(&HF127)
        Me.ButtonX35.SymbolColor = System.Drawing.Color.White
        Me.ButtonX35.SymbolSize = 14.0!
        Me.ButtonX35.TabIndex = 12
        Me.ButtonX35.Text = "Unlink"
        Me.ButtonX35.TextColor = System.Drawing.Color.White
        '
        'PanelEx59
        '
        Me.PanelEx59.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx59.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx59.Controls.Add(Me.TableLayoutPanel41)
        Me.PanelEx59.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx59.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx59.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx59.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx59.Name = "PanelEx59"
        Me.PanelEx59.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx59.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx59.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx59.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx59.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx59.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx59.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx59.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx59.Style.GradientAngle = 90
        Me.PanelEx59.TabIndex = 5
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.ColumnCount = 3
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX26, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.system2lm, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.master2l, 2, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel41.TabIndex = 0
        '
        'LabelX26
        '
        '
        '
        '
        Me.LabelX26.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX26.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.Black
        Me.LabelX26.Location = New System.Drawing.Point(5, 0)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX26, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.LabelX26.TabIndex = 62
        Me.LabelX26.Text = "Linked >>"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system2lm
        '
        '
        '
        '
        Me.system2lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system2lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system2lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system2lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system2lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system2lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system2lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2lm.ForeColor = System.Drawing.Color.Black
        Me.system2lm.Location = New System.Drawing.Point(0, 0)
        Me.system2lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system2lm.Name = "system2lm"
        Me.system2lm.Size = New System.Drawing.Size(4, 28)
        Me.system2lm.TabIndex = 0
        Me.system2lm.Text = "System 2"
        Me.system2lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master2l
        '
        Me.master2l.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.master2l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master2l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master2l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master2l.Location = New System.Drawing.Point(78, 3)
        Me.master2l.Name = "master2l"
        Me.master2l.Size = New System.Drawing.Size(69, 22)
        Me.master2l.TabIndex = 1
        Me.master2l.Text = "System2"
        '
        'PanelEx36
        '
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx36.Controls.Add(Me.NonFlickerSplitContainer1)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx36.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx36.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx36.Size = New System.Drawing.Size(249, 83)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx36.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 66
        '
        'NonFlickerSplitContainer1
        '
        Me.NonFlickerSplitContainer1.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer1.Name = "NonFlickerSplitContainer1"
        Me.NonFlickerSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer1.Panel1
        '
        Me.NonFlickerSplitContainer1.Panel1.Controls.Add(Me.singlepanel)
        '
        'NonFlickerSplitContainer1.Panel2
        '
        Me.NonFlickerSplitContainer1.Panel2.Controls.Add(Me.PanelEx45)
        Me.NonFlickerSplitContainer1.Panel2Collapsed = True
        Me.NonFlickerSplitContainer1.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer1.SplitterDistance = 41
        Me.NonFlickerSplitContainer1.SplitterIncrement = 100
        Me.NonFlickerSplitContainer1.SplitterWidth = 1
        Me.NonFlickerSplitContainer1.TabIndex = 74
        '
        'singlepanel
        '
        Me.singlepanel.BackColor = System.Drawing.Color.Transparent
        Me.singlepanel.ColumnCount = 1
        Me.singlepanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.singlepanel.Controls.Add(Me.TableLayoutPanel43, 0, 0)
        Me.singlepanel.Controls.Add(Me.PanelEx55, 0, 1)
        Me.singlepanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel.Name = "singlepanel"
        Me.singlepanel.RowCount = 2
        Me.singlepanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.singlepanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.singlepanel.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel.TabIndex = 63
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel43.ColumnCount = 2
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx56, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx57, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx58, 0, 1)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 2
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel43.TabIndex = 63
        '
        'PanelEx56
        '
        Me.PanelEx56.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx56.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx56.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx56.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx56.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx56.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx56.Name = "PanelEx56"
        Me.PanelEx56.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel43.SetRowSpan(Me.PanelEx56, 2)
        Me.PanelEx56.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx56.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx56.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx56.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx56.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx56.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx56.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx56.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx56.Style.GradientAngle = 90
        Me.PanelEx56.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.system1button, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ButtonX3, 0, 1)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel13.TabIndex = 0
        '
        'system1button
        '
        Me.system1button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system1button.BackgroundImage = CType(resources.GetObject("system1button.BackgroundImage"), System.Drawing.Image)
        Me.system1button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system1button.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.system1button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system1button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1button.Location = New System.Drawing.Point(1, 1)
        Me.system1button.Margin = New System.Windows.Forms.Padding(1)
        Me.system1button.Name = "system1button"
        Me.system1button.Size = New System.Drawing.Size(108, 23)
        Me.system1button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.system1button.TabIndex = 1
        Me.system1button.Text = "Level/Perc."
        Me.system1button.TextColor = System.Drawing.Color.White
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX3.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX3.Symbol = "59576"
        Me.ButtonX3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX3.SymbolSize = 17.0!
        Me.ButtonX3.TabIndex = 0
        Me.ButtonX3.Text = "Series && Settings"
        '
        'PanelEx57
        '
        Me.PanelEx57.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx57.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx57.Controls.Add(Me.TableLayoutPanel44)
        Me.PanelEx57.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx57.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx57.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx57.Name = "PanelEx57"
        Me.PanelEx57.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx57.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx57.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx57.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx57.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx57.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx57.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx57.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx57.Style.GradientAngle = 90
        Me.PanelEx57.TabIndex = 1
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 2
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.system1l, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.switch1, 1, 0)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 1
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel44.TabIndex = 0
        '
        'system1l
        '
        '
        '
        '
        Me.system1l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system1l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system1l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
        Me.system1l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system1l.BackgroundStyle.BorderBottomWidth = 1
        Me.system1l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system1l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system1l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1l.ForeColor = System.Drawing.Color.Black
        Me.system1l.Location = New System.Drawing.Point(0, 0)
        Me.system1l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system1l.Name = "system1l"
        Me.system1l.Size = New System.Drawing.Size(74, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system1l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.system1l.TabIndex = 0
        Me.system1l.Text = "System 1"
        Me.system1l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'switch1
        '
        '
        '
        '
        Me.switch1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch1.Location = New System.Drawing.Point(77, 3)
        Me.switch1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch1.Name = "switch1"
        Me.switch1.Size = New System.Drawing.Size(56, 22)
        Me.switch1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.switch1.TabIndex = 1
        '
        'PanelEx58
        '
        Me.PanelEx58.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx58.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx58.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelEx58.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx58.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx58.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx58.Name = "PanelEx58"
        Me.PanelEx58.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx58.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx58.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx58.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx58.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx58.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx58.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx58.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx58.Style.GradientAngle = 90
        Me.PanelEx58.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.system1status, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel3.TabIndex = 9
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(0, 0)
        Me.LabelX4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.PaddingLeft = 2
        Me.LabelX4.Size = New System.Drawing.Size(46, 31)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "Status :"
        '
        'system1status
        '
        Me.system1status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        '
        '
        '
        Me.system1status.BackgroundStyle.BackgroundImagePosition = CType(4, DevComponents.DotNetBar.eStyleBackgroundImage)
        Me.system1status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system1status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system1status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1status.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.system1status.ImageTextSpacing = 0
        Me.system1status.Location = New System.Drawing.Point(46, 1)
        Me.system1status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system1status.Name = "system1status"
        Me.system1status.PaddingLeft = 2
        Me.system1status.Size = New System.Drawing.Size(88, 29)
        Me.system1status.TabIndex = 1
        Me.system1status.Text = "OFF"
        '
        'PanelEx55
        '
        Me.PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx55.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx55.Controls.Add(Me.TableLayoutPanel16)
        Me.PanelEx55.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx55.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx55.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx55.Name = "PanelEx55"
        Me.PanelEx55.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx55.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx55.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx55.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx55.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx55.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx55.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx55.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx55.Style.GradientAngle = 90
        Me.PanelEx55.TabIndex = 1
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx28, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.system1next, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX23, 1, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel16.TabIndex = 11
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx28.Controls.Add(Me.l1)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 112
        '
        'l1
        '
        Me.l1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.l1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.Location = New System.Drawing.Point(0, 0)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(32, 22)
        Me.l1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.l1.Symbol = ChrW(&HF0C1)
        Me.l1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l1.SymbolSize = 15.0!
        Me.l1.TabIndex = 12
        '
        'system1next
        '
        Me.system1next.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.system1next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system1next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system1next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system1next.Location = New System.Drawing.Point(120, 0)
        Me.system1next.Margin = New System.Windows.Forms.Padding(0)
        Me.system1next.Name = "system1next"
        Me.system1next.PaddingLeft = 3
        Me.system1next.Size = New System.Drawing.Size(128, 24)
        Me.system1next.TabIndex = 13
        Me.system1next.Text = "Pending Result"
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.ForeColor = System.Drawing.Color.Black
        Me.LabelX23.Location = New System.Drawing.Point(35, 0)
        Me.LabelX23.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(85, 24)
        Me.LabelX23.TabIndex = 11
        Me.LabelX23.Text = "Next Stake:"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx45
        '
        Me.PanelEx45.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx45.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx45.Controls.Add(Me.TableLayoutPanel34)
        Me.PanelEx45.Controls.Add(Me.PanelEx46)
        Me.PanelEx45.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx45.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx45.Name = "PanelEx45"
        Me.PanelEx45.Size = New System.Drawing.Size(248, 83)
        Me.PanelEx45.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx45.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx45.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx45.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx45.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx45.Style.GradientAngle = 90
        Me.PanelEx45.TabIndex = 0
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.ColumnCount = 2
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.PanelEx47, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PanelEx44, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PanelEx33, 0, 1)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 2
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(248, 55)
        Me.TableLayoutPanel34.TabIndex = 128
        '
        'PanelEx47
        '
        Me.PanelEx47.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx47.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx47.Controls.Add(Me.ButtonX51)
        Me.PanelEx47.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx47.Location = New System.Drawing.Point(124, 0)
        Me.PanelEx47.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx47.Name = "PanelEx47"
        Me.PanelEx47.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx47.Size = New System.Drawing.Size(124, 31)
        Me.PanelEx47.Style.Alignment = System.Drawing.StringAlignment.Center
    End Sub

End Class
