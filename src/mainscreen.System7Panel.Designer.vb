Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        system6lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        system6lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        system6lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        system6lm.BackgroundStyle.BorderBottomWidth = 1
        system6lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        system6lm.Dock = System.Windows.Forms.DockStyle.Fill
        system6lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        system6lm.ForeColor = System.Drawing.Color.Black
        system6lm.Location = New System.Drawing.Point(0, 0)
        system6lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        system6lm.Name = "system6lm"
        system6lm.Size = New System.Drawing.Size(4, 28)
        system6lm.TabIndex = 0
        system6lm.Text = "System 6"
        system6lm.TextAlignment = System.Drawing.StringAlignment.Center
        master6l.BackColor = System.Drawing.Color.Transparent
        master6l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        master6l.Dock = System.Windows.Forms.DockStyle.Fill
        master6l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        master6l.Location = New System.Drawing.Point(78, 3)
        master6l.Name = "master6l"
        master6l.Size = New System.Drawing.Size(69, 22)
        master6l.TabIndex = 1
        master6l.Text = "System6"
        PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx31.Controls.Add(Me.NonFlickerSplitContainer7)
        PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx31.Location = New System.Drawing.Point(498, 0)
        PanelEx31.Margin = New System.Windows.Forms.Padding(0)
        PanelEx31.Name = "PanelEx31"
        PanelEx31.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        PanelEx31.Size = New System.Drawing.Size(249, 83)
        PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx31.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx31.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx31.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx31.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx31.Style.GradientAngle = 90
        PanelEx31.TabIndex = 69
        '
        'NonFlickerSplitContainer7
        '
        Me.NonFlickerSplitContainer7.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer7.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.NonFlickerSplitContainer7.Name = "NonFlickerSplitContainer7"
        Me.NonFlickerSplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer7.Panel1
        '
        Me.NonFlickerSplitContainer7.Panel1.Controls.Add(Me.singlepanel7)
        '
        'NonFlickerSplitContainer7.Panel2
        '
        Me.NonFlickerSplitContainer7.Panel2.Controls.Add(Me.PanelEx104)
        Me.NonFlickerSplitContainer7.Panel2Collapsed = True
        Me.NonFlickerSplitContainer7.Size = New System.Drawing.Size(248, 83)
        Me.NonFlickerSplitContainer7.SplitterDistance = 41
        Me.NonFlickerSplitContainer7.SplitterIncrement = 100
        Me.NonFlickerSplitContainer7.SplitterWidth = 1
        Me.NonFlickerSplitContainer7.TabIndex = 79
        '
        'singlepanel7
        '
        Me.singlepanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.singlepanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.singlepanel7.Controls.Add(Me.TableLayoutPanel75)
        Me.singlepanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.singlepanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel7.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel7.Name = "singlepanel7"
        Me.singlepanel7.Size = New System.Drawing.Size(248, 83)
        Me.singlepanel7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.singlepanel7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.singlepanel7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.singlepanel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.singlepanel7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.singlepanel7.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.singlepanel7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.singlepanel7.Style.GradientAngle = 90
        Me.singlepanel7.TabIndex = 66
        '
        'TableLayoutPanel75
        '
        Me.TableLayoutPanel75.ColumnCount = 1
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel75.Controls.Add(Me.TableLayoutPanel76, 0, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.PanelEx85, 0, 1)
        Me.TableLayoutPanel75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel75.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel75.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel75.Name = "TableLayoutPanel75"
        Me.TableLayoutPanel75.RowCount = 2
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel75.Size = New System.Drawing.Size(248, 83)
        Me.TableLayoutPanel75.TabIndex = 64
        '
        'TableLayoutPanel76
        '
        Me.TableLayoutPanel76.ColumnCount = 2
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel76.Controls.Add(Me.PanelEx83, 0, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.PanelEx10, 1, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.PanelEx84, 0, 1)
        Me.TableLayoutPanel76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel76.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel76.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel76.Name = "TableLayoutPanel76"
        Me.TableLayoutPanel76.RowCount = 2
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel76.Size = New System.Drawing.Size(248, 59)
        Me.TableLayoutPanel76.TabIndex = 63
        '
        'PanelEx83
        '
        Me.PanelEx83.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx83.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx83.Controls.Add(Me.TableLayoutPanel77)
        Me.PanelEx83.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx83.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx83.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx83.Name = "PanelEx83"
        Me.PanelEx83.Size = New System.Drawing.Size(135, 28)
        Me.PanelEx83.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx83.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx83.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx83.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx83.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx83.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx83.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx83.Style.GradientAngle = 90
        Me.PanelEx83.TabIndex = 1
        '
        'TableLayoutPanel77
        '
        Me.TableLayoutPanel77.ColumnCount = 2
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel77.Controls.Add(Me.system7l, 0, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.switch7, 1, 0)
        Me.TableLayoutPanel77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel77.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel77.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel77.Name = "TableLayoutPanel77"
        Me.TableLayoutPanel77.RowCount = 1
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel77.Size = New System.Drawing.Size(135, 28)
        Me.TableLayoutPanel77.TabIndex = 0
        '
        'system7l
        '
        Me.system7l.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system7l.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system7l.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system7l.BackgroundStyle.BorderBottomWidth = 1
        Me.system7l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system7l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system7l.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7l.ForeColor = System.Drawing.Color.Black
        Me.system7l.Location = New System.Drawing.Point(0, 0)
        Me.system7l.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system7l.Name = "system7l"
        Me.system7l.Size = New System.Drawing.Size(74, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.system7l, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.system7l.TabIndex = 0
        Me.system7l.Text = "System 7"
        Me.system7l.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'switch7
        '
        Me.switch7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.switch7.Location = New System.Drawing.Point(77, 3)
        Me.switch7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.switch7.Name = "switch7"
        Me.switch7.Size = New System.Drawing.Size(56, 22)
        Me.switch7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.switch7.TabIndex = 1
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx10.Controls.Add(Me.TableLayoutPanel28)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(135, 0)
        Me.PanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Padding = New System.Windows.Forms.Padding(2, 1, 1, 2)
        Me.TableLayoutPanel76.SetRowSpan(Me.PanelEx10, 2)
        Me.PanelEx10.Size = New System.Drawing.Size(113, 59)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 75
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 1
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.ButtonX19, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.system7button, 0, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 2
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(110, 56)
        Me.TableLayoutPanel28.TabIndex = 0
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX19.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX19.Location = New System.Drawing.Point(1, 26)
        Me.ButtonX19.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(108, 29)
        Me.ButtonX19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX19.Symbol = "59576"
        Me.ButtonX19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX19.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX19.SymbolSize = 17.0!
        Me.ButtonX19.TabIndex = 0
        Me.ButtonX19.Text = "Series && Settings"
        '
        'system7button
        '
        Me.system7button.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.system7button.BackgroundImage = CType(resources.GetObject("system7button.BackgroundImage"), System.Drawing.Image)
        Me.system7button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.system7button.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.system7button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system7button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7button.Location = New System.Drawing.Point(1, 1)
        Me.system7button.Margin = New System.Windows.Forms.Padding(1)
        Me.system7button.Name = "system7button"
        Me.system7button.ShowSubItems = False
        Me.system7button.Size = New System.Drawing.Size(108, 23)
        Me.system7button.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.system7button.TabIndex = 1
        Me.system7button.Text = "Level/Perc."
        Me.system7button.TextColor = System.Drawing.Color.White
        '
        'PanelEx84
        '
        Me.PanelEx84.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx84.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx84.Controls.Add(Me.TableLayoutPanel55)
        Me.PanelEx84.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx84.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx84.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx84.Name = "PanelEx84"
        Me.PanelEx84.Size = New System.Drawing.Size(135, 31)
        Me.PanelEx84.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx84.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx84.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx84.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx84.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx84.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx84.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx84.Style.GradientAngle = 90
        Me.PanelEx84.TabIndex = 2
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.ColumnCount = 2
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.LabelX46, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.system7status, 1, 0)
        Me.TableLayoutPanel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel55.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 1
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(135, 31)
        Me.TableLayoutPanel55.TabIndex = 9
        '
        'LabelX46
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX46.ForeColor = System.Drawing.Color.Black
        Me.LabelX46.Location = New System.Drawing.Point(0, 0)
        Me.LabelX46.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.PaddingLeft = 2
        Me.LabelX46.Size = New System.Drawing.Size(46, 31)
        Me.LabelX46.TabIndex = 0
        Me.LabelX46.Text = "Status :"
        '
        'system7status
        '
        Me.system7status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system7status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system7status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7status.Location = New System.Drawing.Point(46, 1)
        Me.system7status.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.system7status.Name = "system7status"
        Me.system7status.PaddingLeft = 2
        Me.system7status.Size = New System.Drawing.Size(88, 29)
        Me.system7status.TabIndex = 1
        Me.system7status.Text = "OFF"
        '
        'PanelEx85
        '
        Me.PanelEx85.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx85.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx85.Controls.Add(Me.TableLayoutPanel30)
        Me.PanelEx85.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx85.Location = New System.Drawing.Point(0, 59)
        Me.PanelEx85.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx85.Name = "PanelEx85"
        Me.PanelEx85.Size = New System.Drawing.Size(248, 24)
        Me.PanelEx85.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx85.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx85.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx85.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx85.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx85.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx85.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx85.Style.GradientAngle = 90
        Me.PanelEx85.TabIndex = 1
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel30.ColumnCount = 3
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.PanelEx23, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.LabelX9, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.system7next, 2, 0)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(248, 24)
        Me.TableLayoutPanel30.TabIndex = 52
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.Controls.Add(Me.l7)
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx23.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(32, 22)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx23.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 96
        '
        'l7
        '
        Me.l7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.l7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.l7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l7.Location = New System.Drawing.Point(0, 0)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(32, 22)
        Me.l7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.l7.Symbol = ChrW(&HF0C1)
        Me.l7.SymbolColor = System.Drawing.Color.SteelBlue
        Me.l7.SymbolSize = 15.0!
        Me.l7.TabIndex = 12
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(35, 0)
        Me.LabelX9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(85, 24)
        Me.LabelX9.TabIndex = 12
        Me.LabelX9.Text = "Next Stake:"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system7next
        '
        Me.system7next.BackColor = System.Drawing.Color.Transparent
        Me.system7next.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system7next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system7next.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.system7next.Location = New System.Drawing.Point(120, 0)
        Me.system7next.Margin = New System.Windows.Forms.Padding(0)
        Me.system7next.Name = "system7next"
        Me.system7next.PaddingLeft = 3
        Me.system7next.Size = New System.Drawing.Size(128, 24)
        Me.system7next.TabIndex = 13
        Me.system7next.Text = "Pending Result"
        '
        'PanelEx104
        '
        Me.PanelEx104.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx104.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx104.Controls.Add(Me.TableLayoutPanel82)
        Me.PanelEx104.Controls.Add(Me.PanelEx108)
        Me.PanelEx104.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx104.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx104.Name = "PanelEx104"
        Me.PanelEx104.Size = New System.Drawing.Size(150, 46)
        Me.PanelEx104.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx104.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx104.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx104.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx104.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx104.Style.GradientAngle = 90
        Me.PanelEx104.TabIndex = 4
        '
        'TableLayoutPanel82
        '
        Me.TableLayoutPanel82.ColumnCount = 2
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx105, 1, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx106, 0, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx107, 0, 1)
        Me.TableLayoutPanel82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel82.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel82.Name = "TableLayoutPanel82"
        Me.TableLayoutPanel82.RowCount = 2
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel82.Size = New System.Drawing.Size(150, 18)
        Me.TableLayoutPanel82.TabIndex = 128
        '
        'PanelEx105
        '
        Me.PanelEx105.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx105.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx105.Controls.Add(Me.ButtonX60)
        Me.PanelEx105.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx105.Location = New System.Drawing.Point(75, 0)
        Me.PanelEx105.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx105.Name = "PanelEx105"
        Me.PanelEx105.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelEx105.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx105.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx105.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx105.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx105.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx105.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx105.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx105.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx105.Style.GradientAngle = 90
        Me.PanelEx105.TabIndex = 127
        '
        'ButtonX60
        '
        Me.ButtonX60.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX60.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX60.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX60.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX60.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX60.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX60.Name = "ButtonX60"
        Me.ButtonX60.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonX60.Size = New System.Drawing.Size(69, -5)
        Me.ButtonX60.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX60.Symbol = ChrW(&HF14A)
        Me.ButtonX60.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX60.SymbolSize = 15.0!
        Me.ButtonX60.TabIndex = 0
        Me.ButtonX60.Text = "Selections"
        '
        'PanelEx106
        '
        Me.PanelEx106.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx106.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx106.Controls.Add(Me.TableLayoutPanel83)
        Me.PanelEx106.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx106.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx106.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx106.Name = "PanelEx106"
        Me.PanelEx106.Size = New System.Drawing.Size(75, 1)
        Me.PanelEx106.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx106.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx106.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx106.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx106.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx106.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx106.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx106.Style.GradientAngle = 90
        Me.PanelEx106.TabIndex = 123
        '
        'TableLayoutPanel83
        '
        Me.TableLayoutPanel83.ColumnCount = 2
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Controls.Add(Me.LabelX58, 0, 0)
        Me.TableLayoutPanel83.Controls.Add(Me.master7s, 1, 0)
        Me.TableLayoutPanel83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel83.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel83.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel83.Name = "TableLayoutPanel83"
        Me.TableLayoutPanel83.RowCount = 1
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Size = New System.Drawing.Size(75, 1)
        Me.TableLayoutPanel83.TabIndex = 9
        '
        'LabelX58
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX58.ForeColor = System.Drawing.Color.Black
        Me.LabelX58.Location = New System.Drawing.Point(0, 0)
        Me.LabelX58.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.PaddingLeft = 2
        Me.LabelX58.Size = New System.Drawing.Size(46, 1)
        Me.LabelX58.TabIndex = 0
        Me.LabelX58.Text = "Status :"
        '
        'master7s
        '
        Me.master7s.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master7s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master7s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master7s.Location = New System.Drawing.Point(51, 5)
        Me.master7s.Margin = New System.Windows.Forms.Padding(5)
        Me.master7s.Name = "master7s"
        Me.master7s.PaddingLeft = 2
        Me.master7s.Size = New System.Drawing.Size(19, 1)
        Me.master7s.TabIndex = 1
        Me.master7s.Text = "OFF"
        '
        'PanelEx107
        '
        Me.PanelEx107.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx107.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel82.SetColumnSpan(Me.PanelEx107, 2)
        Me.PanelEx107.Controls.Add(Me.TableLayoutPanel93)
        Me.PanelEx107.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx107.Location = New System.Drawing.Point(0, -6)
        Me.PanelEx107.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx107.Name = "PanelEx107"
        Me.PanelEx107.Size = New System.Drawing.Size(150, 24)
        Me.PanelEx107.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx107.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx107.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx107.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx107.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx107.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx107.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx107.Style.GradientAngle = 90
        Me.PanelEx107.TabIndex = 116
        '
        'TableLayoutPanel93
        '
        Me.TableLayoutPanel93.ColumnCount = 2
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel93.Controls.Add(Me.ButtonX40, 0, 0)
        Me.TableLayoutPanel93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel93.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel93.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel93.Name = "TableLayoutPanel93"
        Me.TableLayoutPanel93.RowCount = 1
        Me.TableLayoutPanel93.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel93.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel93.TabIndex = 67
        '
        'ButtonX40
        '
        Me.ButtonX40.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX40.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonX40.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX40.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX40.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX40.Name = "ButtonX40"
        Me.ButtonX40.Size = New System.Drawing.Size(71, 20)
        Me.ButtonX40.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX40.Symbol = ChrW(&HF127)
        Me.ButtonX40.SymbolColor = System.Drawing.Color.White
        Me.ButtonX40.SymbolSize = 14.0!
        Me.ButtonX40.TabIndex = 12
        Me.ButtonX40.Text = "Unlink"
        Me.ButtonX40.TextColor = System.Drawing.Color.White
        '
        'PanelEx108
        '
        Me.PanelEx108.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx108.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx108.Controls.Add(Me.TableLayoutPanel84)
        Me.PanelEx108.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx108.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx108.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx108.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx108.Name = "PanelEx108"
        Me.PanelEx108.Size = New System.Drawing.Size(150, 28)
        Me.PanelEx108.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx108.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx108.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx108.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx108.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx108.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx108.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx108.Style.GradientAngle = 90
        Me.PanelEx108.TabIndex = 5
        '
        'TableLayoutPanel84
        '
        Me.TableLayoutPanel84.ColumnCount = 3
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel84.Controls.Add(Me.LabelX60, 1, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.system7lm, 0, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.master7l, 2, 0)
        Me.TableLayoutPanel84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel84.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel84.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel84.Name = "TableLayoutPanel84"
        Me.TableLayoutPanel84.RowCount = 1
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel84.TabIndex = 0
        '
        'LabelX60
        '
        Me.LabelX60.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX60.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX60.ForeColor = System.Drawing.Color.Black
        Me.LabelX60.Location = New System.Drawing.Point(5, 0)
        Me.LabelX60.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(69, 28)
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelX60, New DevComponents.DotNetBar.SuperTooltipInfo("Test", "", "Test", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.LabelX60.TabIndex = 62
        Me.LabelX60.Text = "Linked >>"
        Me.LabelX60.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'system7lm
        '
        Me.system7lm.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.system7lm.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.system7lm.BackgroundStyle.BorderBottomColor = System.Drawing.Color.LightSteelBlue
        Me.system7lm.BackgroundStyle.BorderBottomWidth = 1
        Me.system7lm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system7lm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.system7lm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7lm.ForeColor = System.Drawing.Color.Black
        Me.system7lm.Location = New System.Drawing.Point(0, 0)
        Me.system7lm.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.system7lm.Name = "system7lm"
        Me.system7lm.Size = New System.Drawing.Size(4, 28)
        Me.system7lm.TabIndex = 0
        Me.system7lm.Text = "System 7"
        Me.system7lm.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'master7l
        '
        Me.master7l.BackColor = System.Drawing.Color.Transparent
        Me.master7l.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master7l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master7l.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master7l.Location = New System.Drawing.Point(78, 3)
        Me.master7l.Name = "master7l"
        Me.master7l.Size = New System.Drawing.Size(69, 22)
        Me.master7l.TabIndex = 1
        Me.master7l.Text = "System7"
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx32.Controls.Add(Me.NonFlickerSplitContainer8)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(747, 0)
        Me.PanelEx32.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(251, 83)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 70
        '
        'NonFlickerSplitContainer8
        '
        Me.NonFlickerSplitContainer8.BackColor = System.Drawing.Color.White
        Me.NonFlickerSplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NonFlickerSplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.NonFlickerSplitContainer8.Name = "NonFlickerSplitContainer8"
        Me.NonFlickerSplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'NonFlickerSplitContainer8.Panel1
        '
        Me.NonFlickerSplitContainer8.Panel1.Controls.Add(Me.singlepanel8)
        '
        'NonFlickerSplitContainer8.Panel2
        '
        Me.NonFlickerSplitContainer8.Panel2.Controls.Add(Me.PanelEx109)
        Me.NonFlickerSplitContainer8.Panel2Collapsed = True
        Me.NonFlickerSplitContainer8.Size = New System.Drawing.Size(251, 83)
        Me.NonFlickerSplitContainer8.SplitterDistance = 41
        Me.NonFlickerSplitContainer8.SplitterIncrement = 100
        Me.NonFlickerSplitContainer8.SplitterWidth = 1
        Me.NonFlickerSplitContainer8.TabIndex = 80
        '
        'singlepanel8
        '
        Me.singlepanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.singlepanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.singlepanel8.Controls.Add(Me.TableLayoutPanel78)
        Me.singlepanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.singlepanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.singlepanel8.Location = New System.Drawing.Point(0, 0)
        Me.singlepanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.singlepanel8.Name = "singlepanel8"
        Me.singlepanel8.Size = New System.Drawing.Size(251, 83)
        Me.singlepanel8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.singlepanel8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.singlepanel8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.singlepanel8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.singlepanel8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.singlepanel8.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.singlepanel8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.singlepanel8.Style.GradientAngle = 90
        Me.singlepanel8.TabIndex = 66
        '
        'TableLayoutPanel78
        '
        Me.TableLayoutPanel78.ColumnCount = 1
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.Controls.Add(Me.TableLayoutPanel79, 0, 0)
        Me.TableLayoutPanel78.Controls.Add(Me.PanelEx89, 0, 1)
        Me.TableLayoutPanel78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel78.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel78.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel78.Name = "TableLayoutPanel78"
        Me.TableLayoutPanel78.RowCount = 2
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel78.Size = New System.Drawing.Size(251, 83)
        Me.TableLayoutPanel78.TabIndex = 64
        '
        'TableLayoutPanel79
        '
        Me.TableLayoutPanel79.ColumnCount = 2
        Me.TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel79.Controls.Add(Me.PanelEx15, 1, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.PanelEx87, 0, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.PanelEx88, 0, 1)
        Me.TableLayoutPanel79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel79.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel79.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel79.Name = "TableLayoutPanel79"
        Me.TableLayoutPanel79.RowCount = 2
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel79.Size = New System.Drawing.Size(251, 59)
    End Sub

End Class
