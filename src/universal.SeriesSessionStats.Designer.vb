Partial Class universal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        '
        'nextl
        '
        Me.nextl.TabIndex = 7
        Me.nextl.Text = "0"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(0, 0)
        Me.LabelX10.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.PaddingLeft = 3
        Me.LabelX10.Size = New System.Drawing.Size(100, 30)
        Me.LabelX10.TabIndex = 8
        Me.LabelX10.Text = "Series Number :"
        '
        'seriesnumbertext
        '
        Me.seriesnumbertext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.seriesnumbertext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seriesnumbertext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seriesnumbertext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.seriesnumbertext.Location = New System.Drawing.Point(100, 0)
        Me.seriesnumbertext.Margin = New System.Windows.Forms.Padding(0)
        Me.seriesnumbertext.Name = "seriesnumbertext"
        Me.seriesnumbertext.Size = New System.Drawing.Size(35, 30)
        Me.seriesnumbertext.TabIndex = 9
        Me.seriesnumbertext.Text = "0"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(140, 0)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 30)
        Me.LabelX3.TabIndex = 10
        Me.LabelX3.Text = "No. Of Bets :"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(260, 0)
        Me.LabelX11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(80, 30)
        Me.LabelX11.TabIndex = 11
        Me.LabelX11.Text = "Strike Rate :"
        '
        'bottomscroll
        '
        Me.bottomscroll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bottomscroll.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.bottomscroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bottomscroll.Location = New System.Drawing.Point(962, 0)
        Me.bottomscroll.Margin = New System.Windows.Forms.Padding(0)
        Me.bottomscroll.Name = "bottomscroll"
        Me.bottomscroll.Size = New System.Drawing.Size(20, 30)
        Me.bottomscroll.Symbol = ChrW(&HF103)
        Me.bottomscroll.SymbolColor = System.Drawing.Color.SteelBlue
        Me.bottomscroll.SymbolSize = 20.0!
        Me.bottomscroll.TabIndex = 395
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TableLayoutPanel12.SetColumnSpan(Me.PanelEx3, 3)
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(984, 30)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel11, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(984, 30)
        Me.TableLayoutPanel13.TabIndex = 10
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 11
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX19, 8, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX18, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX2, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX15, 6, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.topscroll, 10, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.gridtitle, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.backlabel, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(984, 30)
        Me.TableLayoutPanel11.TabIndex = 3
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX19.Image = CType(resources.GetObject("ButtonX19.Image"), System.Drawing.Image)
        Me.ButtonX19.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX19.Location = New System.Drawing.Point(895, 1)
        Me.ButtonX19.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(38, 28)
        Me.ButtonX19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX19.SymbolSize = 20.0!
        Me.ButtonX19.TabIndex = 465
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Image = CType(resources.GetObject("ButtonX18.Image"), System.Drawing.Image)
        Me.ButtonX18.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX18.Location = New System.Drawing.Point(805, 1)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(38, 28)
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 20.0!
        Me.ButtonX18.TabIndex = 464
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(707, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(94, 24)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX2.TabIndex = 373
        Me.ButtonX2.Text = "Reset Series to Zero"
        Me.ButtonX2.Visible = False
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Image = CType(resources.GetObject("ButtonX15.Image"), System.Drawing.Image)
        Me.ButtonX15.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX15.Location = New System.Drawing.Point(850, 1)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(38, 28)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSize = 20.0!
        Me.ButtonX15.TabIndex = 397
        '
        'topscroll
        '
        Me.topscroll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.topscroll.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.topscroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.topscroll.Location = New System.Drawing.Point(964, 0)
        Me.topscroll.Margin = New System.Windows.Forms.Padding(0)
        Me.topscroll.Name = "topscroll"
        Me.topscroll.Size = New System.Drawing.Size(20, 30)
        Me.topscroll.Symbol = ChrW(&HF102)
        Me.topscroll.SymbolColor = System.Drawing.Color.SteelBlue
        Me.topscroll.SymbolSize = 20.0!
        Me.topscroll.TabIndex = 396
        '
        'gridtitle
        '
        Me.gridtitle.BackColor = System.Drawing.Color.Transparent
        Me.gridtitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gridtitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridtitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridtitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridtitle.Location = New System.Drawing.Point(270, 0)
        Me.gridtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gridtitle.Name = "gridtitle"
        Me.gridtitle.PaddingLeft = 5
        Me.gridtitle.Size = New System.Drawing.Size(434, 30)
        Me.gridtitle.TabIndex = 9
        Me.gridtitle.Text = "System Series Based on Selected Staking Plan"
        Me.gridtitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'backlabel
        '
        Me.backlabel.BackColor = System.Drawing.Color.Transparent
        Me.backlabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.backlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backlabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backlabel.Location = New System.Drawing.Point(3, 3)
        Me.backlabel.Name = "backlabel"
        Me.backlabel.Size = New System.Drawing.Size(124, 24)
        Me.backlabel.TabIndex = 466
        Me.backlabel.Text = "BACK Staking Plan"
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(1, 424)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor2
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 1
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(983, 30)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(1, 424)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor2
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 2
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(1, 454)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(982, 1)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor2
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 3
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx29.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(3, 574)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx29.Size = New System.Drawing.Size(984, 84)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 382
        Me.PanelEx29.Text = "PanelEx29"
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Panel9, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx30, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(982, 82)
        Me.TableLayoutPanel19.TabIndex = 63
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 28)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(981, 54)
        Me.Panel9.TabIndex = 394
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 9
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionlosingrow, 4, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionwinningrow, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX19, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX15, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX9, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionstartprofit, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionstarttext, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX20, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel8, 8, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionnumbertext, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX16, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX18, 7, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX17, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionstriketext, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessioncounttext, 7, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX6, 6, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.systemsessionprofittext, 6, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(981, 54)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'systemsessionlosingrow
        '
        Me.systemsessionlosingrow.BackColor = System.Drawing.Color.White
        Me.systemsessionlosingrow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionlosingrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionlosingrow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionlosingrow.Location = New System.Drawing.Point(373, 32)
        Me.systemsessionlosingrow.Name = "systemsessionlosingrow"
        Me.systemsessionlosingrow.Size = New System.Drawing.Size(114, 19)
        Me.systemsessionlosingrow.TabIndex = 384
        Me.systemsessionlosingrow.Text = "0"
        Me.systemsessionlosingrow.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'systemsessionwinningrow
        '
        Me.systemsessionwinningrow.BackColor = System.Drawing.Color.White
        Me.systemsessionwinningrow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionwinningrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionwinningrow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionwinningrow.Location = New System.Drawing.Point(253, 32)
        Me.systemsessionwinningrow.Name = "systemsessionwinningrow"
        Me.systemsessionwinningrow.Size = New System.Drawing.Size(114, 19)
        Me.systemsessionwinningrow.TabIndex = 383
        Me.systemsessionwinningrow.Text = "0"
        Me.systemsessionwinningrow.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(371, 1)
        Me.LabelX19.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(118, 27)
        Me.LabelX19.TabIndex = 4
        Me.LabelX19.Text = "Session Consecutive Losing Bets"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX19.WordWrap = True
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(251, 1)
        Me.LabelX15.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(118, 27)
        Me.LabelX15.TabIndex = 4
        Me.LabelX15.Text = "Session Consecutive Winning Bets"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX15.WordWrap = True
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(491, 1)
        Me.LabelX9.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(123, 27)
        Me.LabelX9.TabIndex = 488
        Me.LabelX9.Text = "Session Starting Cumulative Profit"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX9.WordWrap = True
        '
        'systemsessionstartprofit
        '
        Me.systemsessionstartprofit.BackColor = System.Drawing.Color.White
        Me.systemsessionstartprofit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionstartprofit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionstartprofit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionstartprofit.Location = New System.Drawing.Point(493, 32)
        Me.systemsessionstartprofit.Name = "systemsessionstartprofit"
        Me.systemsessionstartprofit.Size = New System.Drawing.Size(119, 19)
        Me.systemsessionstartprofit.TabIndex = 488
        Me.systemsessionstartprofit.Text = "0"
        Me.systemsessionstartprofit.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'systemsessionstarttext
        '
        Me.systemsessionstarttext.BackColor = System.Drawing.Color.White
        Me.systemsessionstarttext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionstarttext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionstarttext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionstarttext.Location = New System.Drawing.Point(3, 32)
        Me.systemsessionstarttext.Name = "systemsessionstarttext"
        Me.systemsessionstarttext.Size = New System.Drawing.Size(84, 19)
        Me.systemsessionstarttext.TabIndex = 400
        Me.systemsessionstarttext.Text = "0"
        Me.systemsessionstarttext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(1, 1)
        Me.LabelX20.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(88, 27)
        Me.LabelX20.TabIndex = 399
        Me.LabelX20.Text = "Session Start Bet No."
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX20.WordWrap = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PanelEx10)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(842, 7)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(7)
        Me.Panel8.Name = "Panel8"
        Me.TableLayoutPanel10.SetRowSpan(Me.Panel8, 2)
        Me.Panel8.Size = New System.Drawing.Size(132, 40)
        Me.Panel8.TabIndex = 0
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx10.Controls.Add(Me.ButtonX7)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx10.Size = New System.Drawing.Size(132, 40)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor2
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 393
        Me.PanelEx10.Text = "PanelEx10"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.White
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(130, 38)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX7.Symbol = "58919"
        Me.ButtonX7.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX7.TabIndex = 372
        Me.ButtonX7.Text = "Reset Session Stats to Zero"
        Me.ButtonX7.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'systemsessionnumbertext
        '
        Me.systemsessionnumbertext.BackColor = System.Drawing.Color.White
        Me.systemsessionnumbertext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionnumbertext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionnumbertext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionnumbertext.Location = New System.Drawing.Point(93, 32)
        Me.systemsessionnumbertext.Name = "systemsessionnumbertext"
        Me.systemsessionnumbertext.Size = New System.Drawing.Size(74, 19)
        Me.systemsessionnumbertext.TabIndex = 381
        Me.systemsessionnumbertext.Text = "0"
        Me.systemsessionnumbertext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(91, 1)
        Me.LabelX16.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(78, 27)
        Me.LabelX16.TabIndex = 0
        Me.LabelX16.Text = "Number Of Bets"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX16.WordWrap = True
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(728, 3)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(104, 23)
        Me.LabelX18.TabIndex = 2
        Me.LabelX18.Text = "Target/s Achieved"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX18.WordWrap = True
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(173, 3)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(74, 23)
        Me.LabelX17.TabIndex = 1
        Me.LabelX17.Text = "Strike Rate"
        Me.LabelX17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'systemsessionstriketext
        '
        Me.systemsessionstriketext.BackColor = System.Drawing.Color.White
        Me.systemsessionstriketext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionstriketext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionstriketext.Location = New System.Drawing.Point(173, 32)
        Me.systemsessionstriketext.Name = "systemsessionstriketext"
        Me.systemsessionstriketext.Size = New System.Drawing.Size(74, 19)
        Me.systemsessionstriketext.TabIndex = 382
        Me.systemsessionstriketext.Text = "0"
        Me.systemsessionstriketext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'systemsessioncounttext
        '
        Me.systemsessioncounttext.BackColor = System.Drawing.Color.White
        Me.systemsessioncounttext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessioncounttext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessioncounttext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessioncounttext.Location = New System.Drawing.Point(728, 32)
        Me.systemsessioncounttext.Name = "systemsessioncounttext"
        Me.systemsessioncounttext.Size = New System.Drawing.Size(104, 19)
        Me.systemsessioncounttext.TabIndex = 380
        Me.systemsessioncounttext.Text = "0"
        Me.systemsessioncounttext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(618, 3)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(104, 23)
        Me.LabelX6.TabIndex = 487
        Me.LabelX6.Text = "Session Profit"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX6.WordWrap = True
        '
        'systemsessionprofittext
        '
        Me.systemsessionprofittext.BackColor = System.Drawing.Color.White
        Me.systemsessionprofittext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.systemsessionprofittext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systemsessionprofittext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemsessionprofittext.Location = New System.Drawing.Point(618, 32)
        Me.systemsessionprofittext.Name = "systemsessionprofittext"
        Me.systemsessionprofittext.Size = New System.Drawing.Size(104, 19)
        Me.systemsessionprofittext.TabIndex = 487
        Me.systemsessionprofittext.Text = "0"
        Me.systemsessionprofittext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx30.Controls.Add(Me.LabelX28)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(981, 28)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx30.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 1
        '
        'LabelX28
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(0, 0)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(981, 28)
        Me.LabelX28.TabIndex = 0
        Me.LabelX28.Text = "Current/Last Session Stats"
        Me.LabelX28.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.Panel49)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 3)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(631, 227)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.Controls.Add(Me.xyzodds)
        Me.Panel49.Controls.Add(Me.xyznormal)
        Me.Panel49.Controls.Add(Me.TableLayoutPanel15)
        Me.Panel49.Controls.Add(Me.Label58)
        Me.Panel49.Controls.Add(Me.iflose)
        Me.Panel49.Controls.Add(Me.ifwin)
        Me.Panel49.Controls.Add(Me.Label60)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(1, 1)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(629, 225)
        Me.Panel49.TabIndex = 0
        '
        'xyzodds
        '
        Me.xyzodds.BackColor = System.Drawing.Color.White
        Me.xyzodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.xyzodds.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.xyzodds.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzodds.Location = New System.Drawing.Point(18, 75)
        Me.xyzodds.Margin = New System.Windows.Forms.Padding(0)
        Me.xyzodds.Name = "xyzodds"
        Me.xyzodds.Size = New System.Drawing.Size(225, 30)
        Me.xyzodds.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.xyzodds.TabIndex = 307
        Me.xyzodds.Text = "Influenced By Previous Odds"
        '
        'xyznormal
        '
        Me.xyznormal.BackColor = System.Drawing.Color.Transparent
        Me.xyznormal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyznormal.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.xyznormal.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.xyznormal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyznormal.Location = New System.Drawing.Point(19, 13)
        Me.xyznormal.Margin = New System.Windows.Forms.Padding(0)
        Me.xyznormal.Name = "xyznormal"
        Me.xyznormal.Size = New System.Drawing.Size(248, 30)
        Me.xyznormal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.xyznormal.TabIndex = 306
        Me.xyznormal.Text = "NOT Influenced By Previous Odds"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel18, 0, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(253, 71)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(345, 132)
        Me.TableLayoutPanel15.TabIndex = 307
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 4
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.xyzlabel2, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzodds2, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label110, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo1, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo2, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzoddsdo3, 3, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzodds1, 2, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Panel53, 1, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.xyzlabel1, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX72, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 4
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(345, 132)
        Me.TableLayoutPanel18.TabIndex = 48
        '
        'xyzlabel2
        '
        Me.xyzlabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel18.SetColumnSpan(Me.xyzlabel2, 3)
        Me.xyzlabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzlabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzlabel2.ForeColor = System.Drawing.Color.Black
        Me.xyzlabel2.Location = New System.Drawing.Point(1, 67)
        Me.xyzlabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.xyzlabel2.Name = "xyzlabel2"
        Me.xyzlabel2.Size = New System.Drawing.Size(192, 32)
        Me.xyzlabel2.TabIndex = 56
        Me.xyzlabel2.Text = "If Win && Odds >= 2.5"
        Me.xyzlabel2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'xyzodds2
        '
        Me.xyzodds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzodds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    End Sub
End Class
