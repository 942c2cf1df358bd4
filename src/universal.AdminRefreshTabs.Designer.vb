Partial Class universal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        Dim SuperTabItemColorTable7 As DevComponents.DotNetBar.Rendering.SuperTabItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemColorTable()
        Dim SuperTabColorStates7 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable19 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Dim SuperTabItemColorTable8 As DevComponents.DotNetBar.Rendering.SuperTabItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemColorTable()
        Dim SuperTabColorStates8 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable20 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem5.SymbolSize = 20.0!
        SuperTabItemStateColorTable19.InnerBorder = System.Drawing.Color.Transparent
        SuperTabItemStateColorTable19.OuterBorder = System.Drawing.Color.LightSteelBlue
        SuperTabColorStates7.Selected = SuperTabItemStateColorTable19
        SuperTabItemColorTable7.Default = SuperTabColorStates7
        Me.SuperTabItem5.TabColor = SuperTabItemColorTable7
        Me.SuperTabItem5.Text = "Bet Placement"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.PanelEx27)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 34)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(984, 70)
        Me.SuperTabControlPanel9.TabIndex = 5
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem3
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx27.Controls.Add(Me.PanelEx28)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx27.Size = New System.Drawing.Size(984, 70)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx27.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 462
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx28.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(984, 68)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx28.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 7
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 438.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Line11, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Line5, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Line19, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel29, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel30, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel7, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel31, 6, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(984, 68)
        Me.TableLayoutPanel8.TabIndex = 478
        '
        'Line11
        '
        Me.Line11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line11.Location = New System.Drawing.Point(883, 6)
        Me.Line11.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(2, 56)
        Me.Line11.TabIndex = 508
        Me.Line11.Text = "Line11"
        Me.Line11.VerticalLine = True
        '
        'Line5
        '
        Me.Line5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line5.Location = New System.Drawing.Point(661, 6)
        Me.Line5.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(2, 56)
        Me.Line5.TabIndex = 505
        Me.Line5.Text = "Line5"
        Me.Line5.VerticalLine = True
        '
        'Line19
        '
        Me.Line19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line19.Location = New System.Drawing.Point(219, 6)
        Me.Line19.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(2, 56)
        Me.Line19.TabIndex = 478
        Me.Line19.Text = "Line19"
        Me.Line19.VerticalLine = True
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.PanelEx15)
        Me.Panel29.Controls.Add(Me.aliasbox)
        Me.Panel29.Controls.Add(Me.Label10)
        Me.Panel29.Controls.Add(Me.LabelX5)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(218, 68)
        Me.Panel29.TabIndex = 0
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.ButtonX11)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Location = New System.Drawing.Point(168, 29)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx15.Size = New System.Drawing.Size(40, 24)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 494
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Image = CType(resources.GetObject("ButtonX11.Image"), System.Drawing.Image)
        Me.ButtonX11.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX11.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(38, 22)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.Symbol = ChrW(&HF0C7)
        Me.ButtonX11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX11.SymbolSize = 15.0!
        Me.ButtonX11.TabIndex = 480
        '
        'aliasbox
        '
        '
        '
        '
        Me.aliasbox.Border.Class = "TextBoxBorder"
        Me.aliasbox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.aliasbox.Location = New System.Drawing.Point(9, 30)
        Me.aliasbox.Name = "aliasbox"
        Me.aliasbox.PreventEnterBeep = True
        Me.aliasbox.Size = New System.Drawing.Size(147, 22)
        Me.aliasbox.TabIndex = 463
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(57, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 12)
        Me.Label10.TabIndex = 462
        Me.Label10.Text = "System Name Alias"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(7, 5)
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(207, 18)
        Me.LabelX5.TabIndex = 461
        Me.LabelX5.Text = "System Alias (Max 12 Characters) :"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX5.WordWrap = True
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel30.Controls.Add(Me.Label11)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(222, 0)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(438, 68)
        Me.Panel30.TabIndex = 479
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx12, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx16, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx32, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 12)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(432, 36)
        Me.TableLayoutPanel1.TabIndex = 510
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.ButtonX14)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(294, 0)
        Me.PanelEx12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx12.Size = New System.Drawing.Size(136, 36)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 518
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX14.Image = CType(resources.GetObject("ButtonX14.Image"), System.Drawing.Image)
        Me.ButtonX14.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX14.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(134, 34)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.Symbol = "58048"
        Me.ButtonX14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX14.SymbolSize = 14.0!
        Me.ButtonX14.TabIndex = 480
        Me.ButtonX14.Text = "Import From Online Database"
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.ButtonX12)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(2, 0)
        Me.PanelEx16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx16.Size = New System.Drawing.Size(136, 36)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 498
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX12.Image = CType(resources.GetObject("ButtonX12.Image"), System.Drawing.Image)
        Me.ButtonX12.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX12.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(134, 34)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.Symbol = ChrW(&HF122)
        Me.ButtonX12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX12.SymbolSize = 14.0!
        Me.ButtonX12.TabIndex = 480
        Me.ButtonX12.Text = "Import System Settings (XML)"
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx32.Controls.Add(Me.ButtonX16)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(148, 0)
        Me.PanelEx32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx32.Size = New System.Drawing.Size(136, 36)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 514
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX16.Image = CType(resources.GetObject("ButtonX16.Image"), System.Drawing.Image)
        Me.ButtonX16.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX16.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX16.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(134, 34)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX16.Symbol = ChrW(&HF122)
        Me.ButtonX16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX16.SymbolSize = 14.0!
        Me.ButtonX16.TabIndex = 480
        Me.ButtonX16.Text = "Import From any Saved Profile"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(173, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 12)
        Me.Label11.TabIndex = 503
        Me.Label11.Text = "Import"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.PanelEx31)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(664, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(218, 68)
        Me.Panel7.TabIndex = 506
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(74, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 12)
        Me.Label13.TabIndex = 504
        Me.Label13.Text = "Export"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx31.Controls.Add(Me.ButtonX13)
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Location = New System.Drawing.Point(7, 12)
        Me.PanelEx31.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx31.Size = New System.Drawing.Size(205, 36)
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx31.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx31.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 502
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX13.Image = CType(resources.GetObject("ButtonX13.Image"), System.Drawing.Image)
        Me.ButtonX13.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX13.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(203, 34)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.Symbol = ChrW(&HF045)
        Me.ButtonX13.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX13.SymbolSize = 16.0!
        Me.ButtonX13.TabIndex = 480
        Me.ButtonX13.Text = "Export System Settings (XML)"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label15)
        Me.Panel31.Controls.Add(Me.PanelEx39)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(886, 0)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(98, 68)
        Me.Panel31.TabIndex = 509
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 12)
        Me.Label15.TabIndex = 505
        Me.Label15.Text = "Reset"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx39
        '
        Me.PanelEx39.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx39.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx39.Controls.Add(Me.ButtonX21)
        Me.PanelEx39.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx39.Location = New System.Drawing.Point(9, 12)
        Me.PanelEx39.Name = "PanelEx39"
        Me.PanelEx39.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx39.Size = New System.Drawing.Size(80, 36)
        Me.PanelEx39.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx39.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx39.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx39.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx39.Style.GradientAngle = 90
        Me.PanelEx39.TabIndex = 498
        Me.PanelEx39.Text = "Reset Settings"
        '
        'ButtonX21
        '
        Me.ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX21.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX21.Image = CType(resources.GetObject("ButtonX21.Image"), System.Drawing.Image)
        Me.ButtonX21.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX21.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX21.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(78, 34)
        Me.ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX21.Symbol = "58919"
        Me.ButtonX21.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX21.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX21.SymbolSize = 15.0!
        Me.ButtonX21.TabIndex = 480
        Me.ButtonX21.Text = "Reset Settings"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Symbol = ChrW(&HF013)
        Me.SuperTabItem3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem3.SymbolSize = 16.0!
        SuperTabItemStateColorTable20.InnerBorder = System.Drawing.Color.Transparent
        SuperTabItemStateColorTable20.OuterBorder = System.Drawing.Color.LightSteelBlue
        SuperTabColorStates8.Selected = SuperTabItemStateColorTable20
        SuperTabItemColorTable8.Default = SuperTabColorStates8
        Me.SuperTabItem3.TabColor = SuperTabItemColorTable8
        Me.SuperTabItem3.Text = "Admin"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.PanelEx33)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 34)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(984, 70)
        Me.SuperTabControlPanel4.TabIndex = 6
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx33.Controls.Add(Me.PanelEx34)
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx33.Size = New System.Drawing.Size(984, 70)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx33.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx33.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx33.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx33.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 462
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx34.Controls.Add(Me.TableLayoutPanel14)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(984, 68)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx34.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx34.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 0
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 980.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Line22, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Panel23, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Panel33, 2, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(984, 68)
        Me.TableLayoutPanel14.TabIndex = 478
        '
        'Line22
        '
        Me.Line22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line22.Location = New System.Drawing.Point(981, 6)
        Me.Line22.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(4, 56)
        Me.Line22.TabIndex = 478
        Me.Line22.Text = "Line22"
        Me.Line22.VerticalLine = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Panel36)
        Me.Panel23.Controls.Add(Me.PanelEx38)
        Me.Panel23.Controls.Add(Me.LabelX14)
        Me.Panel23.Controls.Add(Me.TableLayoutPanel21)
        Me.Panel23.Controls.Add(Me.resumepanel)
        Me.Panel23.Controls.Add(Me.LabelX8)
        Me.Panel23.Controls.Add(Me.resumecheck)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(980, 68)
        Me.Panel23.TabIndex = 0
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TableLayoutPanel25)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(92, 68)
        Me.Panel36.TabIndex = 521
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.day1c, 1, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.day2c, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.day3c, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.day4c, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.day5c, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.day6c, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.day7c, 0, 3)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 4
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(92, 68)
        Me.TableLayoutPanel25.TabIndex = 4
        '
        'day1c
        '
        '
        '
        '
        Me.day1c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day1c.Location = New System.Drawing.Point(47, 52)
        Me.day1c.Margin = New System.Windows.Forms.Padding(1)
        Me.day1c.Name = "day1c"
        Me.day1c.Size = New System.Drawing.Size(44, 15)
        Me.day1c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day1c.TabIndex = 5
        Me.day1c.TabStop = False
        Me.day1c.Text = "Sun"
        '
        'day2c
        '
        '
        '
        '
        Me.day2c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day2c.Location = New System.Drawing.Point(1, 1)
        Me.day2c.Margin = New System.Windows.Forms.Padding(1)
        Me.day2c.Name = "day2c"
        Me.day2c.Size = New System.Drawing.Size(44, 15)
        Me.day2c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day2c.TabIndex = 5
        Me.day2c.TabStop = False
        Me.day2c.Text = "Mon"
        '
        'day3c
        '
        '
        '
        '
        Me.day3c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day3c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day3c.Location = New System.Drawing.Point(47, 1)
        Me.day3c.Margin = New System.Windows.Forms.Padding(1)
        Me.day3c.Name = "day3c"
        Me.day3c.Size = New System.Drawing.Size(44, 15)
        Me.day3c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day3c.TabIndex = 5
        Me.day3c.TabStop = False
        Me.day3c.Text = "Tues"
        '
        'day4c
        '
        '
        '
        '
        Me.day4c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day4c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day4c.Location = New System.Drawing.Point(1, 18)
        Me.day4c.Margin = New System.Windows.Forms.Padding(1)
        Me.day4c.Name = "day4c"
        Me.day4c.Size = New System.Drawing.Size(44, 15)
        Me.day4c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day4c.TabIndex = 5
        Me.day4c.TabStop = False
        Me.day4c.Text = "Wed"
        '
        'day5c
        '
        '
        '
        '
        Me.day5c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day5c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day5c.Location = New System.Drawing.Point(47, 18)
        Me.day5c.Margin = New System.Windows.Forms.Padding(1)
        Me.day5c.Name = "day5c"
        Me.day5c.Size = New System.Drawing.Size(44, 15)
        Me.day5c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day5c.TabIndex = 5
        Me.day5c.TabStop = False
        Me.day5c.Text = "Thurs"
        '
        'day6c
        '
        '
        '
        '
        Me.day6c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day6c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day6c.Location = New System.Drawing.Point(1, 35)
        Me.day6c.Margin = New System.Windows.Forms.Padding(1)
        Me.day6c.Name = "day6c"
        Me.day6c.Size = New System.Drawing.Size(44, 15)
        Me.day6c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day6c.TabIndex = 5
        Me.day6c.TabStop = False
        Me.day6c.Text = "Fri"
        '
        'day7c
        '
        '
        '
        '
        Me.day7c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day7c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day7c.Location = New System.Drawing.Point(1, 52)
        Me.day7c.Margin = New System.Windows.Forms.Padding(1)
        Me.day7c.Name = "day7c"
        Me.day7c.Size = New System.Drawing.Size(44, 15)
        Me.day7c.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.day7c.TabIndex = 5
        Me.day7c.TabStop = False
        Me.day7c.Text = "Sat"
        '
        'PanelEx38
        '
        Me.PanelEx38.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx38.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx38.Controls.Add(Me.ButtonX20)
        Me.PanelEx38.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx38.Location = New System.Drawing.Point(233, 27)
        Me.PanelEx38.Name = "PanelEx38"
        Me.PanelEx38.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx38.Size = New System.Drawing.Size(40, 32)
        Me.PanelEx38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx38.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx38.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx38.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx38.Style.GradientAngle = 90
        Me.PanelEx38.TabIndex = 517
        '
        'ButtonX20
        '
        Me.ButtonX20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX20.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX20.Image = CType(resources.GetObject("ButtonX20.Image"), System.Drawing.Image)
        Me.ButtonX20.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX20.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX20.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX20.Name = "ButtonX20"
        Me.ButtonX20.Size = New System.Drawing.Size(38, 30)
        Me.ButtonX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX20.Symbol = ChrW(&HF0C7)
        Me.ButtonX20.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX20.SymbolSize = 15.0!
        Me.ButtonX20.TabIndex = 480
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(101, 4)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(171, 20)
        Me.LabelX14.TabIndex = 513
        Me.LabelX14.Text = "<b>Reset Time </b> - (24 Hours) GMT"
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.grusshours, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.grussminutes, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX12, 1, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(97, 26)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(130, 35)
        Me.TableLayoutPanel21.TabIndex = 512
        '
        'grusshours
        '
        '
        '
        '
        Me.grusshours.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grusshours.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grusshours.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grusshours.DisplayFormat = "D2"
        Me.grusshours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grusshours.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grusshours.Location = New System.Drawing.Point(3, 3)
        Me.grusshours.MaxValue = 24
        Me.grusshours.MinValue = -1
        Me.grusshours.Name = "grusshours"
        Me.grusshours.ShowUpDown = True
        Me.grusshours.Size = New System.Drawing.Size(54, 29)
        Me.grusshours.TabIndex = 401
        Me.grusshours.Value = 11
        '
        'grussminutes
        '
        '
        '
        '
        Me.grussminutes.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.grussminutes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grussminutes.BackgroundStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grussminutes.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.grussminutes.DisplayFormat = "D2"
        Me.grussminutes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grussminutes.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grussminutes.Location = New System.Drawing.Point(73, 3)
        Me.grussminutes.MaxValue = 60
        Me.grussminutes.MinValue = -1
        Me.grussminutes.Name = "grussminutes"
        Me.grussminutes.ShowUpDown = True
        Me.grussminutes.Size = New System.Drawing.Size(54, 29)
        Me.grussminutes.TabIndex = 402
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(63, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(4, 29)
        Me.LabelX12.TabIndex = 406
        Me.LabelX12.Text = ":"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'resumepanel
        '
        Me.resumepanel.Controls.Add(Me.TableLayoutPanel20)
        Me.resumepanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.resumepanel.Enabled = False
        Me.resumepanel.Location = New System.Drawing.Point(541, 0)
        Me.resumepanel.Name = "resumepanel"
        Me.resumepanel.Size = New System.Drawing.Size(439, 68)
        Me.resumepanel.TabIndex = 511
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.resumearchive, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.TableLayoutPanel24, 0, 1)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(439, 68)
        Me.TableLayoutPanel20.TabIndex = 511
        '
        'resumearchive
        '
        '
        '
        '
        Me.resumearchive.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resumearchive.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.resumearchive.BackgroundStyle.WordWrap = True
        Me.resumearchive.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.resumearchive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resumearchive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resumearchive.Location = New System.Drawing.Point(8, 1)
        Me.resumearchive.Margin = New System.Windows.Forms.Padding(8, 1, 8, 1)
        Me.resumearchive.Name = "resumearchive"
        Me.resumearchive.Size = New System.Drawing.Size(423, 32)
        Me.resumearchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.resumearchive.TabIndex = 507
        Me.resumearchive.Text = "Archive the Current Series of Bets at the Daily Reset"
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.resumeupdateprofit, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.resumeupdate, 0, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 34)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(439, 34)
        Me.TableLayoutPanel24.TabIndex = 508
        '
        'resumeupdateprofit
        '
        '
        '
        '
        Me.resumeupdateprofit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resumeupdateprofit.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.resumeupdateprofit.BackgroundStyle.WordWrap = True
        Me.resumeupdateprofit.CheckSignSize = New System.Drawing.Size(16, 16)
    End Sub
End Class
