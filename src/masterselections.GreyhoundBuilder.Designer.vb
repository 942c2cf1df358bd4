Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.TableLayoutPanel69.SetColumnSpan(Me.PanelEx133, 3)
        Me.PanelEx133.Controls.Add(Me.LabelX75)
        Me.PanelEx133.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx133.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx133.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx133.Name = "PanelEx133"
        Me.PanelEx133.Size = New System.Drawing.Size(722, 25)
        Me.PanelEx133.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx133.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx133.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx133.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx133.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx133.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx133.Style.GradientAngle = 90
        Me.PanelEx133.TabIndex = 0
        '
        'LabelX75
        '
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX75.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX75.ForeColor = System.Drawing.Color.White
        Me.LabelX75.Location = New System.Drawing.Point(0, 0)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.PaddingLeft = 5
        Me.LabelX75.Size = New System.Drawing.Size(722, 25)
        Me.LabelX75.TabIndex = 0
        Me.LabelX75.Text = "Search For String"
        '
        'PanelEx134
        '
        Me.PanelEx134.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx134.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx134.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx134.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx134.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx134.Name = "PanelEx134"
        Me.PanelEx134.Size = New System.Drawing.Size(1, 329)
        Me.PanelEx134.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx134.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx134.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx134.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx134.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx134.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx134.Style.GradientAngle = 90
        Me.PanelEx134.TabIndex = 1
        '
        'PanelEx135
        '
        Me.PanelEx135.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx135.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx135.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx135.Location = New System.Drawing.Point(721, 25)
        Me.PanelEx135.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx135.Name = "PanelEx135"
        Me.PanelEx135.Size = New System.Drawing.Size(1, 329)
        Me.PanelEx135.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx135.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx135.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx135.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx135.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx135.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx135.Style.GradientAngle = 90
        Me.PanelEx135.TabIndex = 2
        '
        'PanelEx136
        '
        Me.PanelEx136.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx136.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx136.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx136.Location = New System.Drawing.Point(1, 354)
        Me.PanelEx136.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx136.Name = "PanelEx136"
        Me.PanelEx136.Size = New System.Drawing.Size(720, 1)
        Me.PanelEx136.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx136.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx136.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx136.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx136.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx136.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx136.Style.GradientAngle = 90
        Me.PanelEx136.TabIndex = 3
        '
        'SuperTabItem19
        '
        Me.SuperTabItem19.AttachedControl = Me.SuperTabControlPanel18
        Me.SuperTabItem19.BeginGroup = True
        Me.SuperTabItem19.GlobalItem = False
        Me.SuperTabItem19.Name = "SuperTabItem19"
        Me.SuperTabItem19.Symbol = ChrW(&HF00E)
        Me.SuperTabItem19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem19.SymbolSize = 14.0!
        Me.SuperTabItem19.Text = "String Search"
        Me.SuperTabItem19.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel19
        '
        Me.SuperTabControlPanel19.Controls.Add(Me.Panel52)
        Me.SuperTabControlPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel19.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel19.Name = "SuperTabControlPanel19"
        Me.SuperTabControlPanel19.Size = New System.Drawing.Size(782, 455)
        Me.SuperTabControlPanel19.TabIndex = 0
        Me.SuperTabControlPanel19.TabItem = Me.SuperTabItem20
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.TableLayoutPanel71)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(0, 0)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Padding = New System.Windows.Forms.Padding(20, 70, 20, 70)
        Me.Panel52.Size = New System.Drawing.Size(782, 455)
        Me.Panel52.TabIndex = 2
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.ColumnCount = 3
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.Panel53, 1, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.PanelEx137, 0, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.PanelEx138, 0, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.PanelEx139, 2, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.PanelEx140, 1, 2)
        Me.TableLayoutPanel71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(20, 70)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 3
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(742, 315)
        Me.TableLayoutPanel71.TabIndex = 516
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.White
        Me.Panel53.Controls.Add(Me.TableLayoutPanel72)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(1, 30)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(740, 284)
        Me.Panel53.TabIndex = 0
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.ColumnCount = 11
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd8, 9, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd7, 9, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd6, 9, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd5, 9, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd4, 9, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd3, 9, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd2, 9, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyadd1, 9, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax8, 7, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax7, 7, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax6, 7, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax5, 7, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax4, 7, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax3, 7, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax2, 7, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymax1, 7, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin8, 6, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin7, 6, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin6, 6, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin5, 6, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin4, 6, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin3, 6, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin2, 6, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreymin1, 6, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav8, 5, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav7, 5, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav6, 5, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav5, 5, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav4, 5, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav3, 5, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav2, 5, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyfav1, 5, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop8, 4, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop7, 4, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop6, 4, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop5, 4, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop4, 4, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop3, 4, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop2, 4, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreyop1, 4, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck8, 1, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck7, 1, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck6, 1, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck5, 1, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX86, 3, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX85, 3, 7)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX84, 3, 6)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX83, 3, 5)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX82, 3, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX80, 3, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX79, 3, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck2, 1, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck1, 1, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck3, 1, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.agreycheck4, 1, 4)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX77, 3, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX87, 4, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX88, 6, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX89, 7, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX76, 3, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX91, 8, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LabelX90, 0, 0)
        Me.TableLayoutPanel72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel72.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        Me.TableLayoutPanel72.RowCount = 9
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel72.Size = New System.Drawing.Size(740, 284)
        Me.TableLayoutPanel72.TabIndex = 70
        '
        'agreyadd8
        '
        Me.agreyadd8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd8.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd8.BackgroundStyle.WordWrap = True
        Me.agreyadd8.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd8.Location = New System.Drawing.Point(588, 252)
        Me.agreyadd8.Name = "agreyadd8"
        Me.agreyadd8.Size = New System.Drawing.Size(29, 29)
        Me.agreyadd8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd8.TabIndex = 72
        '
        'agreyadd7
        '
        Me.agreyadd7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd7.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd7.BackgroundStyle.WordWrap = True
        Me.agreyadd7.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd7.Location = New System.Drawing.Point(588, 220)
        Me.agreyadd7.Name = "agreyadd7"
        Me.agreyadd7.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd7.TabIndex = 72
        '
        'agreyadd6
        '
        Me.agreyadd6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd6.BackgroundStyle.WordWrap = True
        Me.agreyadd6.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd6.Location = New System.Drawing.Point(588, 188)
        Me.agreyadd6.Name = "agreyadd6"
        Me.agreyadd6.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd6.TabIndex = 72
        '
        'agreyadd5
        '
        Me.agreyadd5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd5.BackgroundStyle.WordWrap = True
        Me.agreyadd5.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd5.Location = New System.Drawing.Point(588, 156)
        Me.agreyadd5.Name = "agreyadd5"
        Me.agreyadd5.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd5.TabIndex = 72
        '
        'agreyadd4
        '
        Me.agreyadd4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd4.BackgroundStyle.WordWrap = True
        Me.agreyadd4.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd4.Location = New System.Drawing.Point(588, 124)
        Me.agreyadd4.Name = "agreyadd4"
        Me.agreyadd4.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd4.TabIndex = 72
        '
        'agreyadd3
        '
        Me.agreyadd3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd3.BackgroundStyle.WordWrap = True
        Me.agreyadd3.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd3.Location = New System.Drawing.Point(588, 92)
        Me.agreyadd3.Name = "agreyadd3"
        Me.agreyadd3.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd3.TabIndex = 72
        '
        'agreyadd2
        '
        Me.agreyadd2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd2.BackgroundStyle.WordWrap = True
        Me.agreyadd2.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd2.Location = New System.Drawing.Point(588, 60)
        Me.agreyadd2.Name = "agreyadd2"
        Me.agreyadd2.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd2.TabIndex = 72
        '
        'agreyadd1
        '
        Me.agreyadd1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyadd1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.agreyadd1.BackgroundStyle.WordWrap = True
        Me.agreyadd1.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.agreyadd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyadd1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyadd1.Location = New System.Drawing.Point(588, 28)
        Me.agreyadd1.Name = "agreyadd1"
        Me.agreyadd1.Size = New System.Drawing.Size(29, 26)
        Me.agreyadd1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.agreyadd1.TabIndex = 71
        '
        'agreymax8
        '
        '
        '
        '
        Me.agreymax8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax8.Increment = 0.01R
        Me.agreymax8.Location = New System.Drawing.Point(387, 251)
        Me.agreymax8.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax8.MaxValue = 1000.0R
        Me.agreymax8.MinValue = 1.0R
        Me.agreymax8.Name = "agreymax8"
        Me.agreymax8.ShowUpDown = True
        Me.agreymax8.Size = New System.Drawing.Size(96, 25)
        Me.agreymax8.TabIndex = 517
        Me.agreymax8.Value = 1000.0R
        '
        'agreymax7
        '
        '
        '
        '
        Me.agreymax7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax7.Increment = 0.01R
        Me.agreymax7.Location = New System.Drawing.Point(387, 219)
        Me.agreymax7.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax7.MaxValue = 1000.0R
        Me.agreymax7.MinValue = 1.0R
        Me.agreymax7.Name = "agreymax7"
        Me.agreymax7.ShowUpDown = True
        Me.agreymax7.Size = New System.Drawing.Size(96, 25)
        Me.agreymax7.TabIndex = 517
        Me.agreymax7.Value = 1000.0R
        '
        'agreymax6
        '
        '
        '
        '
        Me.agreymax6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax6.Increment = 0.01R
        Me.agreymax6.Location = New System.Drawing.Point(387, 187)
        Me.agreymax6.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax6.MaxValue = 1000.0R
        Me.agreymax6.MinValue = 1.0R
        Me.agreymax6.Name = "agreymax6"
        Me.agreymax6.ShowUpDown = True
        Me.agreymax6.Size = New System.Drawing.Size(96, 25)
        Me.agreymax6.TabIndex = 517
        Me.agreymax6.Value = 1000.0R
        '
        'agreymax5
        '
        '
        '
        '
        Me.agreymax5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax5.Increment = 0.01R
        Me.agreymax5.Location = New System.Drawing.Point(387, 155)
        Me.agreymax5.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax5.MaxValue = 1000.0R
        Me.agreymax5.MinValue = 1.0R
        Me.agreymax5.Name = "agreymax5"
        Me.agreymax5.ShowUpDown = True
        Me.agreymax5.Size = New System.Drawing.Size(96, 25)
        Me.agreymax5.TabIndex = 517
        Me.agreymax5.Value = 1000.0R
        '
        'agreymax4
        '
        '
        '
        '
        Me.agreymax4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax4.Increment = 0.01R
        Me.agreymax4.Location = New System.Drawing.Point(387, 123)
        Me.agreymax4.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax4.MaxValue = 1000.0R
        Me.agreymax4.MinValue = 1.0R
        Me.agreymax4.Name = "agreymax4"
        Me.agreymax4.ShowUpDown = True
        Me.agreymax4.Size = New System.Drawing.Size(96, 25)
        Me.agreymax4.TabIndex = 517
        Me.agreymax4.Value = 1000.0R
        '
        'agreymax3
        '
        '
        '
        '
        Me.agreymax3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax3.Increment = 0.01R
        Me.agreymax3.Location = New System.Drawing.Point(387, 91)
        Me.agreymax3.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax3.MaxValue = 1000.0R
        Me.agreymax3.MinValue = 1.0R
        Me.agreymax3.Name = "agreymax3"
        Me.agreymax3.ShowUpDown = True
        Me.agreymax3.Size = New System.Drawing.Size(96, 25)
        Me.agreymax3.TabIndex = 517
        Me.agreymax3.Value = 1000.0R
        '
        'agreymax2
        '
        '
        '
        '
        Me.agreymax2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax2.Increment = 0.01R
        Me.agreymax2.Location = New System.Drawing.Point(387, 59)
        Me.agreymax2.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax2.MaxValue = 1000.0R
        Me.agreymax2.MinValue = 1.0R
        Me.agreymax2.Name = "agreymax2"
        Me.agreymax2.ShowUpDown = True
        Me.agreymax2.Size = New System.Drawing.Size(96, 25)
        Me.agreymax2.TabIndex = 517
        Me.agreymax2.Value = 1000.0R
        '
        'agreymax1
        '
        '
        '
        '
        Me.agreymax1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymax1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymax1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymax1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymax1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymax1.Increment = 0.01R
        Me.agreymax1.Location = New System.Drawing.Point(387, 27)
        Me.agreymax1.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymax1.MaxValue = 1000.0R
        Me.agreymax1.MinValue = 1.0R
        Me.agreymax1.Name = "agreymax1"
        Me.agreymax1.ShowUpDown = True
        Me.agreymax1.Size = New System.Drawing.Size(96, 25)
        Me.agreymax1.TabIndex = 516
        Me.agreymax1.Value = 1000.0R
        '
        'agreymin8
        '
        '
        '
        '
        Me.agreymin8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin8.Increment = 0.01R
        Me.agreymin8.Location = New System.Drawing.Point(287, 251)
        Me.agreymin8.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin8.MaxValue = 1000.0R
        Me.agreymin8.MinValue = 1.0R
        Me.agreymin8.Name = "agreymin8"
        Me.agreymin8.ShowUpDown = True
        Me.agreymin8.Size = New System.Drawing.Size(96, 25)
        Me.agreymin8.TabIndex = 518
        Me.agreymin8.Value = 1.0R
        '
        'agreymin7
        '
        '
        '
        '
        Me.agreymin7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin7.Increment = 0.01R
        Me.agreymin7.Location = New System.Drawing.Point(287, 219)
        Me.agreymin7.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin7.MaxValue = 1000.0R
        Me.agreymin7.MinValue = 1.0R
        Me.agreymin7.Name = "agreymin7"
        Me.agreymin7.ShowUpDown = True
        Me.agreymin7.Size = New System.Drawing.Size(96, 25)
        Me.agreymin7.TabIndex = 518
        Me.agreymin7.Value = 1.0R
        '
        'agreymin6
        '
        '
        '
        '
        Me.agreymin6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin6.Increment = 0.01R
        Me.agreymin6.Location = New System.Drawing.Point(287, 187)
        Me.agreymin6.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin6.MaxValue = 1000.0R
        Me.agreymin6.MinValue = 1.0R
        Me.agreymin6.Name = "agreymin6"
        Me.agreymin6.ShowUpDown = True
        Me.agreymin6.Size = New System.Drawing.Size(96, 25)
        Me.agreymin6.TabIndex = 518
        Me.agreymin6.Value = 1.0R
        '
        'agreymin5
        '
        '
        '
        '
        Me.agreymin5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin5.Increment = 0.01R
        Me.agreymin5.Location = New System.Drawing.Point(287, 155)
        Me.agreymin5.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin5.MaxValue = 1000.0R
        Me.agreymin5.MinValue = 1.0R
        Me.agreymin5.Name = "agreymin5"
        Me.agreymin5.ShowUpDown = True
        Me.agreymin5.Size = New System.Drawing.Size(96, 25)
        Me.agreymin5.TabIndex = 518
        Me.agreymin5.Value = 1.0R
        '
        'agreymin4
        '
        '
        '
        '
        Me.agreymin4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin4.Increment = 0.01R
        Me.agreymin4.Location = New System.Drawing.Point(287, 123)
        Me.agreymin4.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin4.MaxValue = 1000.0R
        Me.agreymin4.MinValue = 1.0R
        Me.agreymin4.Name = "agreymin4"
        Me.agreymin4.ShowUpDown = True
        Me.agreymin4.Size = New System.Drawing.Size(96, 25)
        Me.agreymin4.TabIndex = 518
        Me.agreymin4.Value = 1.0R
        '
        'agreymin3
        '
        '
        '
        '
        Me.agreymin3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin3.Increment = 0.01R
        Me.agreymin3.Location = New System.Drawing.Point(287, 91)
        Me.agreymin3.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin3.MaxValue = 1000.0R
        Me.agreymin3.MinValue = 1.0R
        Me.agreymin3.Name = "agreymin3"
        Me.agreymin3.ShowUpDown = True
        Me.agreymin3.Size = New System.Drawing.Size(96, 25)
        Me.agreymin3.TabIndex = 518
        Me.agreymin3.Value = 1.0R
        '
        'agreymin2
        '
        '
        '
        '
        Me.agreymin2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin2.Increment = 0.01R
        Me.agreymin2.Location = New System.Drawing.Point(287, 59)
        Me.agreymin2.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin2.MaxValue = 1000.0R
        Me.agreymin2.MinValue = 1.0R
        Me.agreymin2.Name = "agreymin2"
        Me.agreymin2.ShowUpDown = True
        Me.agreymin2.Size = New System.Drawing.Size(96, 25)
        Me.agreymin2.TabIndex = 518
        Me.agreymin2.Value = 1.0R
        '
        'agreymin1
        '
        '
        '
        '
        Me.agreymin1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreymin1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreymin1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreymin1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreymin1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreymin1.Increment = 0.01R
        Me.agreymin1.Location = New System.Drawing.Point(287, 27)
        Me.agreymin1.Margin = New System.Windows.Forms.Padding(2)
        Me.agreymin1.MaxValue = 1000.0R
        Me.agreymin1.MinValue = 1.0R
        Me.agreymin1.Name = "agreymin1"
        Me.agreymin1.ShowUpDown = True
        Me.agreymin1.Size = New System.Drawing.Size(96, 25)
        Me.agreymin1.TabIndex = 517
        Me.agreymin1.Value = 1.0R
        '
        'agreyfav8
        '
        '
        '
        '
        Me.agreyfav8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav8.Location = New System.Drawing.Point(222, 251)
        Me.agreyfav8.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav8.MaxValue = 100
        Me.agreyfav8.MinValue = 1
        Me.agreyfav8.Name = "agreyfav8"
        Me.agreyfav8.ShowUpDown = True
        Me.agreyfav8.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav8.TabIndex = 516
        Me.agreyfav8.Value = 1
        '
        'agreyfav7
        '
        '
        '
        '
        Me.agreyfav7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav7.Location = New System.Drawing.Point(222, 219)
        Me.agreyfav7.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav7.MaxValue = 100
        Me.agreyfav7.MinValue = 1
        Me.agreyfav7.Name = "agreyfav7"
        Me.agreyfav7.ShowUpDown = True
        Me.agreyfav7.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav7.TabIndex = 516
        Me.agreyfav7.Value = 1
        '
        'agreyfav6
        '
        '
        '
        '
        Me.agreyfav6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav6.Location = New System.Drawing.Point(222, 187)
        Me.agreyfav6.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav6.MaxValue = 100
        Me.agreyfav6.MinValue = 1
        Me.agreyfav6.Name = "agreyfav6"
        Me.agreyfav6.ShowUpDown = True
        Me.agreyfav6.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav6.TabIndex = 516
        Me.agreyfav6.Value = 1
        '
        'agreyfav5
        '
        '
        '
        '
        Me.agreyfav5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav5.Location = New System.Drawing.Point(222, 155)
        Me.agreyfav5.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav5.MaxValue = 100
        Me.agreyfav5.MinValue = 1
        Me.agreyfav5.Name = "agreyfav5"
        Me.agreyfav5.ShowUpDown = True
        Me.agreyfav5.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav5.TabIndex = 516
        Me.agreyfav5.Value = 1
        '
        'agreyfav4
        '
        '
        '
        '
        Me.agreyfav4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav4.Location = New System.Drawing.Point(222, 123)
        Me.agreyfav4.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav4.MaxValue = 100
        Me.agreyfav4.MinValue = 1
        Me.agreyfav4.Name = "agreyfav4"
        Me.agreyfav4.ShowUpDown = True
        Me.agreyfav4.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav4.TabIndex = 516
        Me.agreyfav4.Value = 1
        '
        'agreyfav3
        '
        '
        '
        '
        Me.agreyfav3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav3.Location = New System.Drawing.Point(222, 91)
        Me.agreyfav3.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav3.MaxValue = 100
        Me.agreyfav3.MinValue = 1
        Me.agreyfav3.Name = "agreyfav3"
        Me.agreyfav3.ShowUpDown = True
        Me.agreyfav3.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav3.TabIndex = 516
        Me.agreyfav3.Value = 1
        '
        'agreyfav2
        '
        '
        '
        '
        Me.agreyfav2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreyfav2.Location = New System.Drawing.Point(222, 59)
        Me.agreyfav2.Margin = New System.Windows.Forms.Padding(2)
        Me.agreyfav2.MaxValue = 100
        Me.agreyfav2.MinValue = 1
        Me.agreyfav2.Name = "agreyfav2"
        Me.agreyfav2.ShowUpDown = True
        Me.agreyfav2.Size = New System.Drawing.Size(61, 26)
        Me.agreyfav2.TabIndex = 516
        Me.agreyfav2.Value = 1
        '
        'agreyfav1
        '
        '
        '
        '
        Me.agreyfav1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.agreyfav1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.agreyfav1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.agreyfav1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agreyfav1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
