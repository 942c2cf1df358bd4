Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.TableLayoutPanel67, 0, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.PanelEx73, 0, 1)
        Me.TableLayoutPanel66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel66.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 2
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(251, 83)
        Me.TableLayoutPanel66.TabIndex = 64
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.ColumnCount = 2
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.PanelEx71, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.PanelEx72, 0, 1)
        Me.TableLayoutPanel67.Controls.Add(Me.PanelEx7, 1, 0)
        Me.TableLayoutPanel67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel67.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 2
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(251, 59)
        Me.TableLayoutPanel67.TabIndex = 63
        '
        'PanelEx71
        '
        Me.PanelEx71.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx71.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx71.Controls.Add(Me.TableLayoutPanel68)
        Me.PanelEx71.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx71.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx71.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx71.Name = "PanelEx71"
        Me.PanelEx71.Size = New System.Drawing.Size(138, 28)
        Me.PanelEx71.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx71.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx71.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx71.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx71.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx71.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx71.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx71.Style.GradientAngle = 90
        Me.PanelEx71.TabIndex = 1
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.ColumnCount = 2
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.switch4, 1, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.system4l, 0, 0)
        Me.TableLayoutPanel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel68.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 1
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(138, 28)
        Me.TableLayoutPanel68.TabIndex = 0
        '
        'switch4
        '
        Me.switch4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch4.Location = New System.Drawing.Point(80, 3)
        Me.switch4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch4.Name = "switch4"
        Me.switch4.Size = New System.Drawing.Size(56, 22)
        Me.switch4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.switch4.TabIndex = 10
        '
        'system4l
        '
        Me.system4l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system4l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system4l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system4l.BackgroundStyle.BorderBottomWidth = 1
        Me.system4l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system4l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system4l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4l.ForeColor = System.Drawing.Color.Black
        Me.system4l.Location = New System.Drawing.Point(0, 0)
        Me.system4l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system4l.Name = "system4l"
        Me.system4l.Size = New System.Drawing.Size(77, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system4l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Fuchsia))
        Me.system4l.TabIndex = 0
        Me.system4l.Text = "System 4"
        Me.system4l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx72
        '
        Me.PanelEx72.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx72.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx72.Controls.Add(Me.TableLayoutPanel33)
        Me.PanelEx72.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx72.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx72.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx72.Name = "PanelEx72"
        Me.PanelEx72.Size = New System.Drawing.Size(138, 31)
        Me.PanelEx72.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx72.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx72.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx72.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx72.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx72.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx72.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx72.Style.GradientAngle = 90
        Me.PanelEx72.TabIndex = 2
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 2
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX14, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.system4status, 1, 0)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(138, 31)
        Me.TableLayoutPanel33.TabIndex = 9
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(0, 0)
        Me.LabelX14.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.PaddingLeft = 2
        Me.LabelX14.Size = New System.Drawing.Size(50, 31)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "Status :"
        '
        'system4status
        '
        Me.system4status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system4status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system4status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4status.Location = New System.Drawing.Point(50, 1)
        Me.system4status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system4status.Name = "system4status"
        Me.system4status.PaddingLeft = 2
        Me.system4status.Size = New System.Drawing.Size(87, 29)
        Me.system4status.TabIndex = 1
        Me.system4status.Text = "OFF"
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx7.Controls.Add(Me.TableLayoutPanel22)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(138, 0)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel67.SetRowSpan(Me.PanelEx7, 2)
        Me.PanelEx7.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 63
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonX15, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.system4button, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel22.TabIndex = 0
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX15.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX15.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX15.Symbol = "59576"
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX15.SymbolSize = 17.0!
        Me.ButtonX15.TabIndex = 0
        Me.ButtonX15.Text = "Series && Settings"
        '
        'system4button
        '
        Me.system4button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system4button.BackgroundImage = CType(resources.GetObject("system4button.BackgroundImage"), System.Drawing.Image)
        Me.system4button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system4button.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.system4button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system4button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4button.Location = New System.Drawing.Point(1, 1)
        Me.system4button.Margin = New System.Windows.Forms.Padding(1)
        Me.system4button.Name = "system4button"
        Me.system4button.ShowSubItems = False
        Me.system4button.Size = New System.Drawing.Size(108, 23)
        Me.system4button.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.system4button.TabIndex = 1
        Me.system4button.Text = "Level/Perc."
        Me.system4button.TextColor = System.Drawing.Color.White
        '
        'PanelEx73
        '
        Me.PanelEx73.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx73.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx73.Controls.Add(Me.TableLayoutPanel21)
        Me.PanelEx73.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx73.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx73.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx73.Name = "PanelEx73"
        Me.PanelEx73.Size = New System.Drawing.Size(251, 24)
        Me.PanelEx73.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx73.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx73.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx73.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx73.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx73.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx73.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx73.Style.GradientAngle = 90
        Me.PanelEx73.TabIndex = 1
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.PanelEx26, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.system4next, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX29, 1, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(251, 24)
        Me.TableLayoutPanel21.TabIndex = 11
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx26.Controls.Add(Me.l4)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx26.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx26.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 108
        '
        'l4
        '
        Me.l4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.l4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.Location = New System.Drawing.Point(0, 0)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(32, 22)
        Me.l4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.l4.Symbol = ChrW(&HF0C1)
        Me.l4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l4.SymbolSize = 15.0!
        Me.l4.TabIndex = 12
        '
        'system4next
        '
        Me.system4next.BackColor = System.Drawing.Color.Transparent
        Me.system4next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system4next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system4next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system4next.Location = New System.Drawing.Point(121, 0)
        Me.system4next.Margin = New System.Windows.Forms.Padding(0)
        Me.system4next.Name = "system4next"
        Me.system4next.PaddingLeft = 3
        Me.system4next.Size = New System.Drawing.Size(130, 24)
        Me.system4next.TabIndex = 13
        Me.system4next.Text = "Pending Result"
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(35, 0)
        Me.LabelX29.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(86, 24)
        Me.LabelX29.TabIndex = 11
        Me.LabelX29.Text = "Next Stake:"
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx86
        '
        Me.PanelEx86.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx86.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx86.Controls.Add(Me.TableLayoutPanel49)
        Me.PanelEx86.Controls.Add(Me.PanelEx93)
        Me.PanelEx86.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx86.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx86.Name = "PanelEx86"
        Me.PanelEx86.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx86.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx86.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx86.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx86.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx86.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx86.Style.GradientAngle = 90
        Me.PanelEx86.TabIndex = 4
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.ColumnCount = 2
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.PanelEx90, 1, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.PanelEx91, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.PanelEx92, 0, 1)
        Me.TableLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 2
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel49.TabIndex = 128
        '
        'PanelEx90
        '
        Me.PanelEx90.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx90.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx90.Controls.Add(Me.ButtonX54)
        Me.PanelEx90.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx90.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx90.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx90.Name = "PanelEx90"
        Me.PanelEx90.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx90.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx90.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx90.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx90.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx90.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx90.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx90.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx90.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx90.Style.GradientAngle = 90
        Me.PanelEx90.TabIndex = 127
        '
        'ButtonX54
        '
        Me.ButtonX54.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX54.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX54.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX54.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX54.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX54.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX54.Name = "ButtonX54"
        Me.ButtonX54.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX54.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX54.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX54.Symbol = ChrW(&HF14A)
        Me.ButtonX54.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX54.SymbolSize = 15.0!
        Me.ButtonX54.TabIndex = 0
        Me.ButtonX54.Text = "Selections"
        '
        'PanelEx91
        '
        Me.PanelEx91.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx91.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx91.Controls.Add(Me.TableLayoutPanel52)
        Me.PanelEx91.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx91.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx91.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx91.Name = "PanelEx91"
        Me.PanelEx91.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx91.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx91.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx91.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx91.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx91.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx91.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx91.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx91.Style.GradientAngle = 90
        Me.PanelEx91.TabIndex = 123
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.ColumnCount = 2
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.LabelX38, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.master4s, 1, 0)
        Me.TableLayoutPanel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel52.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 1
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel52.TabIndex = 9
        '
        'LabelX38
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX38.ForeColor = System.Drawing.Color.Black
        Me.LabelX38.Location = New System.Drawing.Point(0, 0)
        Me.LabelX38.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.PaddingLeft = 2
        Me.LabelX38.Size = New System.Drawing.Size(46, 1)
        Me.LabelX38.TabIndex = 0
        Me.LabelX38.Text = "Status :"
        '
        'master4s
        '
        Me.master4s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master4s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master4s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master4s.Location = New System.Drawing.Point(51, 5)
        Me.master4s.Margin = New System.Windows.Forms.Padding(5)
        Me.master4s.Name = "master4s"
        Me.master4s.PaddingLeft = 2
        Me.master4s.Size = New System.Drawing.Size(19, 1)
        Me.master4s.TabIndex = 1
        Me.master4s.Text = "OFF"
        '
        'PanelEx92
        '
        Me.PanelEx92.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx92.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel49.SetColumnSpan(Me.PanelEx92, 2)
        Me.PanelEx92.Controls.Add(Me.TableLayoutPanel96)
        Me.PanelEx92.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx92.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx92.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx92.Name = "PanelEx92"
        Me.PanelEx92.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx92.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx92.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx92.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx92.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx92.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx92.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx92.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx92.Style.GradientAngle = 90
        Me.PanelEx92.TabIndex = 116
        '
        'TableLayoutPanel96
        '
        Me.TableLayoutPanel96.ColumnCount = 2
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel96.Controls.Add(Me.ButtonX37, 0, 0)
        Me.TableLayoutPanel96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel96.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel96.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel96.Name = "TableLayoutPanel96"
        Me.TableLayoutPanel96.RowCount = 1
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel96.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel96.TabIndex = 70
        '
        'ButtonX37
        '
        Me.ButtonX37.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX37.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX37.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX37.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX37.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX37.Name = "ButtonX37"
        Me.ButtonX37.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX37.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX37.Symbol = ChrW(&HF127)
        Me.ButtonX37.SymbolColor = System.Drawing.Color.White
        Me.ButtonX37.SymbolSize = 14.0!
        Me.ButtonX37.TabIndex = 12
        Me.ButtonX37.Text = "Unlink"
        Me.ButtonX37.TextColor = System.Drawing.Color.White
        '
        'PanelEx93
        '
        Me.PanelEx93.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx93.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx93.Controls.Add(Me.TableLayoutPanel53)
        Me.PanelEx93.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx93.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx93.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx93.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx93.Name = "PanelEx93"
        Me.PanelEx93.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx93.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx93.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx93.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx93.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx93.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx93.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx93.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx93.Style.GradientAngle = 90
        Me.PanelEx93.TabIndex = 5
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.ColumnCount = 3
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.LabelX40, 1, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.system4lm, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.master4l, 2, 0)
        Me.TableLayoutPanel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel53.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 1
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel53.TabIndex = 0
        '
        'LabelX40
        '
        Me.LabelX40.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX40.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.ForeColor = System.Drawing.Color.Black
        Me.LabelX40.Location = New System.Drawing.Point(5, 0)
        Me.LabelX40.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX40, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Fuchsia))
        Me.LabelX40.TabIndex = 62
        Me.LabelX40.Text = "Linked >>"
        Me.LabelX40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system4lm
        '
        Me.system4lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system4lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system4lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system4lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system4lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system4lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system4lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4lm.ForeColor = System.Drawing.Color.Black
        Me.system4lm.Location = New System.Drawing.Point(0, 0)
        Me.system4lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system4lm.Name = "system4lm"
        Me.system4lm.Size = New System.Drawing.Size(4, 28)
        Me.system4lm.TabIndex = 0
        Me.system4lm.Text = "System 4"
        Me.system4lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master4l
        '
        Me.master4l.BackColor = System.Drawing.Color.Transparent
        Me.master4l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master4l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master4l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master4l.Location = New System.Drawing.Point(78, 3)
        Me.master4l.Name = "master4l"
        Me.master4l.Size = New System.Drawing.Size(69, 22)
        Me.master4l.TabIndex = 1
        Me.master4l.Text = "System4"
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx18.Controls.Add(Me.NonFlickerSplitContainer3)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(498, 0)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PanelEx18.Size = New System.Drawing.Size(249, 83)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 87
        '
        'NonFlickerSplitContainer3
        '
        Me.NonFlickerSplitContainer3.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer3.Name = "NonFlickerSplitContainer3"
        Me.NonFlickerSplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer3.Panel1
        '
        Me.NonFlickerSplitContainer3.Panel1.Controls.Add(Me.singlepanel3)
        '
        'NonFlickerSplitContainer3.Panel2
        '
        Me.NonFlickerSplitContainer3.Panel2.Controls.Add(Me.PanelEx64)
        Me.NonFlickerSplitContainer3.Panel2Collapsed = True
        Me.NonFlickerSplitContainer3.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer3.SplitterDistance = 41
        Me.NonFlickerSplitContainer3.SplitterIncrement = 100
        Me.NonFlickerSplitContainer3.SplitterWidth = 1
        Me.NonFlickerSplitContainer3.TabIndex = 75
        '
        'singlepanel3
        '
        Me.singlepanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.singlepanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.singlepanel3.Controls.Add(Me.TableLayoutPanel63)
        Me.singlepanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.singlepanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel3.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel3.Name = "singlepanel3"
        Me.singlepanel3.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.singlepanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.singlepanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.singlepanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.singlepanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.singlepanel3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.singlepanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.singlepanel3.Style.GradientAngle = 90
        Me.singlepanel3.TabIndex = 66
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel63.ColumnCount = 1
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.TableLayoutPanel64, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.PanelEx69, 0, 1)
        Me.TableLayoutPanel63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel63.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 2
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(248, 83)
        Me.TableLayoutPanel63.TabIndex = 64
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.ColumnCount = 2
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.PanelEx65, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.PanelEx66, 0, 1)
        Me.TableLayoutPanel64.Controls.Add(Me.PanelEx6, 1, 0)
        Me.TableLayoutPanel64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel64.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 2
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel64.TabIndex = 63
        '
        'PanelEx65
        '
        Me.PanelEx65.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx65.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx65.Controls.Add(Me.TableLayoutPanel65)
        Me.PanelEx65.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx65.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx65.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx65.Name = "PanelEx65"
        Me.PanelEx65.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx65.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx65.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx65.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx65.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx65.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx65.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx65.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx65.Style.GradientAngle = 90
        Me.PanelEx65.TabIndex = 1
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.ColumnCount = 2
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel65.Controls.Add(Me.system3l, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.switch3, 1, 0)
        Me.TableLayoutPanel65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel65.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 1
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel65.TabIndex = 0
        '
        'system3l
        '
        Me.system3l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system3l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system3l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system3l.BackgroundStyle.BorderBottomWidth = 1
        Me.system3l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system3l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system3l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3l.ForeColor = System.Drawing.Color.Black
        Me.system3l.Location = New System.Drawing.Point(0, 0)
        Me.system3l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system3l.Name = "system3l"
        Me.system3l.Size = New System.Drawing.Size(74, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system3l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Fuchsia))
        Me.system3l.TabIndex = 0
        Me.system3l.Text = "System 3"
        Me.system3l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'switch3
        '
        Me.switch3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch3.Location = New System.Drawing.Point(77, 3)
        Me.switch3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch3.Name = "switch3"
        Me.switch3.Size = New System.Drawing.Size(56, 22)
        Me.switch3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.switch3.TabIndex = 9
        '
        'PanelEx66
        '
        Me.PanelEx66.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx66.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx66.Controls.Add(Me.TableLayoutPanel26)
        Me.PanelEx66.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx66.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx66.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx66.Name = "PanelEx66"
        Me.PanelEx66.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx66.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx66.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx66.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx66.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx66.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx66.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
    End Sub

End Class
