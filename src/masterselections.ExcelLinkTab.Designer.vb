Partial Class masterselections
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim SuperTabColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        PanelEx5.Name = "PanelEx5"
        PanelEx5.Size = New System.Drawing.Size(384, 1)
        PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx5.Style.GradientAngle = 90
        PanelEx5.TabIndex = 3
        '
        'SuperTabItem2
        '
        SuperTabItem2.AttachedControl = SuperTabControlPanel2
        SuperTabItem2.FixedTabSize = New System.Drawing.Size(200, 0)
        SuperTabItem2.GlobalItem = False
        SuperTabItem2.Name = "SuperTabItem2"
        SuperTabItem2.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperTabItem2.Symbol = ChrW(&HF0CB)
        SuperTabItem2.SymbolColor = System.Drawing.Color.SteelBlue
        SuperTabItem2.SymbolSize = 15.0!
        SuperTabItem2.Text = "User Input with Conditions"
        '
        'SuperTabControlPanel7
        '
        SuperTabControlPanel7.Controls.Add(Panel15)
        SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        SuperTabControlPanel7.Location = New System.Drawing.Point(0, 33)
        SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        SuperTabControlPanel7.Size = New System.Drawing.Size(982, 626)
        SuperTabControlPanel7.TabIndex = 0
        SuperTabControlPanel7.TabItem = SuperTabItem8
        '
        'Panel15
        '
        Panel15.Controls.Add(PanelEx55)
        Panel15.Controls.Add(TableLayoutPanel20)
        Panel15.Controls.Add(TableLayoutPanel3)
        Panel15.Controls.Add(LabelX10)
        Panel15.Controls.Add(TableLayoutPanel10)
        Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Panel15.Location = New System.Drawing.Point(0, 0)
        Panel15.Margin = New System.Windows.Forms.Padding(0)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(982, 626)
        Panel15.TabIndex = 503
        '
        'PanelEx55
        '
        PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx55.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx55.Controls.Add(exceldyn1)
        PanelEx55.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx55.Location = New System.Drawing.Point(33, 493)
        PanelEx55.Name = "PanelEx55"
        PanelEx55.Size = New System.Drawing.Size(372, 70)
        PanelEx55.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx55.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx55.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx55.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx55.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx55.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx55.Style.GradientAngle = 90
        PanelEx55.TabIndex = 525
        '
        'exceldyn1
        '
        exceldyn1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        exceldyn1.Checked = True
        exceldyn1.CheckSignSize = New System.Drawing.Size(18, 18)
        exceldyn1.CheckState = System.Windows.Forms.CheckState.Checked
        exceldyn1.CheckValue = "Y"
        exceldyn1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        exceldyn1.Location = New System.Drawing.Point(7, 15)
        exceldyn1.Name = "exceldyn1"
        exceldyn1.Size = New System.Drawing.Size(358, 36)
        exceldyn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        exceldyn1.TabIndex = 523
        exceldyn1.Text = "Dynamic List - When checked the selection list is cleared at the start of each re" &
    "fresh. "
        '
        'TableLayoutPanel20
        '
        TableLayoutPanel20.ColumnCount = 3
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel20.Controls.Add(Panel17, 1, 1)
        TableLayoutPanel20.Controls.Add(PanelEx49, 0, 0)
        TableLayoutPanel20.Controls.Add(PanelEx50, 0, 1)
        TableLayoutPanel20.Controls.Add(PanelEx51, 2, 1)
        TableLayoutPanel20.Controls.Add(PanelEx52, 1, 2)
        TableLayoutPanel20.Location = New System.Drawing.Point(447, 363)
        TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel20.Name = "TableLayoutPanel20"
        TableLayoutPanel20.RowCount = 3
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel20.Size = New System.Drawing.Size(512, 200)
        TableLayoutPanel20.TabIndex = 520
        '
        'Panel17
        '
        Panel17.BackColor = System.Drawing.Color.White
        Panel17.Controls.Add(PanelEx42)
        Panel17.Controls.Add(LabelX4)
        Panel17.Controls.Add(owncell)
        Panel17.Controls.Add(LabelX3)
        Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Panel17.Location = New System.Drawing.Point(1, 25)
        Panel17.Margin = New System.Windows.Forms.Padding(0)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(510, 174)
        Panel17.TabIndex = 0
        '
        'PanelEx42
        '
        PanelEx42.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx42.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx42.Controls.Add(ButtonX7)
        PanelEx42.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx42.Location = New System.Drawing.Point(159, 116)
        PanelEx42.Name = "PanelEx42"
        PanelEx42.Size = New System.Drawing.Size(224, 38)
        PanelEx42.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx42.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx42.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx42.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx42.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx42.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx42.Style.GradientAngle = 90
        PanelEx42.TabIndex = 507
        PanelEx42.Text = "PanelEx42"
        '
        'ButtonX7
        '
        ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        ButtonX7.Location = New System.Drawing.Point(0, 0)
        ButtonX7.Name = "ButtonX7"
        ButtonX7.Size = New System.Drawing.Size(224, 38)
        ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        ButtonX7.Symbol = ChrW(&HF0C7)
        ButtonX7.SymbolColor = System.Drawing.Color.SteelBlue
        ButtonX7.SymbolSize = 16.0!
        ButtonX7.TabIndex = 13
        ButtonX7.Text = "Confirm Changes"
        '
        'LabelX4
        '
        LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX4.Location = New System.Drawing.Point(36, 68)
        LabelX4.Name = "LabelX4"
        LabelX4.Size = New System.Drawing.Size(210, 23)
        LabelX4.TabIndex = 512
        LabelX4.Text = "Excel Cell/Range to Link With :"
        '
        'owncell
        '
        owncell.Border.Class = "TextBoxBorder"
        owncell.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        owncell.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        owncell.Location = New System.Drawing.Point(267, 68)
        owncell.Name = "owncell"
        owncell.PreventEnterBeep = True
        owncell.Size = New System.Drawing.Size(190, 25)
        owncell.TabIndex = 511
        '
        'LabelX3
        '
        LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX3.ForeColor = System.Drawing.Color.Black
        LabelX3.Location = New System.Drawing.Point(93, 8)
        LabelX3.Name = "LabelX3"
        LabelX3.Size = New System.Drawing.Size(340, 44)
        LabelX3.TabIndex = 2
        LabelX3.Text = "Format can be a single cell such as 'A1' or a range of cells such as 'A1:B10'. "
        LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        LabelX3.WordWrap = True
        '
        'PanelEx49
        '
        PanelEx49.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx49.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel20.SetColumnSpan(PanelEx49, 3)
        PanelEx49.Controls.Add(TableLayoutPanel22)
        PanelEx49.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx49.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx49.Location = New System.Drawing.Point(0, 0)
        PanelEx49.Margin = New System.Windows.Forms.Padding(0)
        PanelEx49.Name = "PanelEx49"
        PanelEx49.Size = New System.Drawing.Size(512, 25)
        PanelEx49.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx49.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        PanelEx49.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        PanelEx49.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx49.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx49.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx49.Style.GradientAngle = 90
        PanelEx49.TabIndex = 0
        '
        'TableLayoutPanel22
        '
        TableLayoutPanel22.ColumnCount = 1
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel22.Controls.Add(LabelX27, 0, 0)
        TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel22.Name = "TableLayoutPanel22"
        TableLayoutPanel22.RowCount = 1
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel22.Size = New System.Drawing.Size(512, 25)
        TableLayoutPanel22.TabIndex = 137
        '
        'LabelX27
        '
        LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX27.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX27.Location = New System.Drawing.Point(3, 3)
        LabelX27.Name = "LabelX27"
        LabelX27.PaddingLeft = 5
        LabelX27.Size = New System.Drawing.Size(506, 19)
        LabelX27.TabIndex = 0
        LabelX27.Text = "Individual System Excel Cell Link"
        LabelX27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx50
        '
        PanelEx50.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx50.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx50.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx50.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx50.Location = New System.Drawing.Point(0, 25)
        PanelEx50.Margin = New System.Windows.Forms.Padding(0)
        PanelEx50.Name = "PanelEx50"
        PanelEx50.Size = New System.Drawing.Size(1, 174)
        PanelEx50.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx50.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx50.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx50.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx50.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx50.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx50.Style.GradientAngle = 90
        PanelEx50.TabIndex = 1
        '
        'PanelEx51
        '
        PanelEx51.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx51.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx51.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx51.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx51.Location = New System.Drawing.Point(511, 25)
        PanelEx51.Margin = New System.Windows.Forms.Padding(0)
        PanelEx51.Name = "PanelEx51"
        PanelEx51.Size = New System.Drawing.Size(1, 174)
        PanelEx51.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx51.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx51.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx51.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx51.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx51.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx51.Style.GradientAngle = 90
        PanelEx51.TabIndex = 2
        '
        'PanelEx52
        '
        PanelEx52.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx52.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx52.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx52.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx52.Location = New System.Drawing.Point(1, 199)
        PanelEx52.Margin = New System.Windows.Forms.Padding(0)
        PanelEx52.Name = "PanelEx52"
        PanelEx52.Size = New System.Drawing.Size(510, 1)
        PanelEx52.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx52.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx52.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx52.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx52.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx52.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx52.Style.GradientAngle = 90
        PanelEx52.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        TableLayoutPanel3.ColumnCount = 3
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel3.Controls.Add(Panel2, 1, 1)
        TableLayoutPanel3.Controls.Add(PanelEx43, 0, 0)
        TableLayoutPanel3.Controls.Add(PanelEx44, 0, 1)
        TableLayoutPanel3.Controls.Add(PanelEx45, 2, 1)
        TableLayoutPanel3.Controls.Add(PanelEx46, 1, 2)
        TableLayoutPanel3.Location = New System.Drawing.Point(448, 105)
        TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 3
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel3.Size = New System.Drawing.Size(511, 234)
        TableLayoutPanel3.TabIndex = 519
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.White
        Panel2.Controls.Add(PanelEx132)
        Panel2.Controls.Add(TableLayoutPanel4)
        Panel2.Controls.Add(PanelEx41)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(1, 25)
        Panel2.Margin = New System.Windows.Forms.Padding(0)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(509, 208)
        Panel2.TabIndex = 0
        '
        'PanelEx132
        '
        PanelEx132.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx132.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx132.Controls.Add(ButtonX21)
        PanelEx132.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx132.Location = New System.Drawing.Point(160, 152)
        PanelEx132.Name = "PanelEx132"
        PanelEx132.Size = New System.Drawing.Size(224, 38)
        PanelEx132.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx132.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx132.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx132.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx132.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx132.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx132.Style.GradientAngle = 90
        PanelEx132.TabIndex = 511
        PanelEx132.Text = "PanelEx132"
        '
        'ButtonX21
        '
        ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        ButtonX21.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        ButtonX21.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonX21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonX21.Image = CType(resources.GetObject("ButtonX21.Image"), System.Drawing.Image)
        ButtonX21.Location = New System.Drawing.Point(0, 0)
        ButtonX21.Name = "ButtonX21"
        ButtonX21.Size = New System.Drawing.Size(224, 38)
        ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        ButtonX21.Symbol = ChrW(&HF0C7)
        ButtonX21.SymbolColor = System.Drawing.Color.SteelBlue
        ButtonX21.SymbolSize = 16.0!
        ButtonX21.TabIndex = 13
        ButtonX21.Text = "Confirm Link"
        '
        'TableLayoutPanel4
        '
        TableLayoutPanel4.ColumnCount = 2
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel4.Controls.Add(workbox1, 1, 0)
        TableLayoutPanel4.Controls.Add(LabelX5, 0, 0)
        TableLayoutPanel4.Controls.Add(LabelX23, 0, 1)
        TableLayoutPanel4.Controls.Add(workbox2, 1, 1)
        TableLayoutPanel4.Location = New System.Drawing.Point(16, 66)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 2
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel4.Size = New System.Drawing.Size(472, 68)
        TableLayoutPanel4.TabIndex = 12
        '
        'workbox1
        '
        workbox1.DisplayMember = "Text"
        workbox1.Dock = System.Windows.Forms.DockStyle.Fill
        workbox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        workbox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        workbox1.FormattingEnabled = True
        workbox1.ItemHeight = 20
        workbox1.Location = New System.Drawing.Point(163, 3)
        workbox1.Name = "workbox1"
        workbox1.Size = New System.Drawing.Size(306, 26)
        workbox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        workbox1.TabIndex = 507
        '
        'LabelX5
        '
        LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX5.Location = New System.Drawing.Point(3, 3)
        LabelX5.Name = "LabelX5"
        LabelX5.Size = New System.Drawing.Size(154, 28)
        LabelX5.TabIndex = 9
        LabelX5.Text = "Work Book Name"
        '
        'LabelX23
        '
        LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX23.Location = New System.Drawing.Point(3, 37)
        LabelX23.Name = "LabelX23"
        LabelX23.Size = New System.Drawing.Size(154, 28)
        LabelX23.TabIndex = 10
        LabelX23.Text = "Main Working Sheet"
        '
        'workbox2
        '
        workbox2.DisplayMember = "Text"
        workbox2.Dock = System.Windows.Forms.DockStyle.Fill
        workbox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        workbox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        workbox2.FormattingEnabled = True
        workbox2.ItemHeight = 20
        workbox2.Location = New System.Drawing.Point(163, 37)
        workbox2.Name = "workbox2"
        workbox2.Size = New System.Drawing.Size(306, 26)
        workbox2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        workbox2.TabIndex = 508
        '
        'PanelEx41
        '
        PanelEx41.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx41.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx41.Controls.Add(ButtonX6)
        PanelEx41.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx41.Location = New System.Drawing.Point(160, 13)
        PanelEx41.Name = "PanelEx41"
        PanelEx41.Size = New System.Drawing.Size(220, 36)
        PanelEx41.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx41.Style.BackColor1.Color = System.Drawing.Color.White
        PanelEx41.Style.BackColor2.Color = System.Drawing.Color.White
        PanelEx41.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx41.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx41.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx41.Style.GradientAngle = 90
        PanelEx41.TabIndex = 503
        '
        'ButtonX6
        '
        ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        ButtonX6.Location = New System.Drawing.Point(0, 0)
        ButtonX6.Margin = New System.Windows.Forms.Padding(7)
        ButtonX6.Name = "ButtonX6"
        ButtonX6.Size = New System.Drawing.Size(220, 36)
        ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        ButtonX6.TabIndex = 1
        ButtonX6.Text = "Setup Link to Excel"
        '
        'PanelEx43
        '
        PanelEx43.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx43.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel3.SetColumnSpan(PanelEx43, 3)
        PanelEx43.Controls.Add(TableLayoutPanel19)
        PanelEx43.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx43.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx43.Location = New System.Drawing.Point(0, 0)
        PanelEx43.Margin = New System.Windows.Forms.Padding(0)
        PanelEx43.Name = "PanelEx43"
        PanelEx43.Size = New System.Drawing.Size(511, 25)
        PanelEx43.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx43.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        PanelEx43.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        PanelEx43.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx43.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx43.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx43.Style.GradientAngle = 90
        PanelEx43.TabIndex = 0
        '
        'TableLayoutPanel19
        '
        TableLayoutPanel19.ColumnCount = 1
        TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel19.Controls.Add(LabelX24, 0, 0)
        TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel19.Name = "TableLayoutPanel19"
        TableLayoutPanel19.RowCount = 1
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel19.Size = New System.Drawing.Size(511, 25)
        TableLayoutPanel19.TabIndex = 137
        '
        'LabelX24
        '
        LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX24.Location = New System.Drawing.Point(3, 3)
        LabelX24.Name = "LabelX24"
        LabelX24.PaddingLeft = 5
        LabelX24.Size = New System.Drawing.Size(505, 19)
        LabelX24.TabIndex = 0
        LabelX24.Text = "LANTAVAN Excel Link - Applies to ALL Methods"
        LabelX24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx44
        '
        PanelEx44.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx44.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx44.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx44.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx44.Location = New System.Drawing.Point(0, 25)
        PanelEx44.Margin = New System.Windows.Forms.Padding(0)
        PanelEx44.Name = "PanelEx44"
        PanelEx44.Size = New System.Drawing.Size(1, 208)
        PanelEx44.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx44.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx44.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx44.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx44.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx44.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx44.Style.GradientAngle = 90
        PanelEx44.TabIndex = 1
        '
        'PanelEx45
        '
        PanelEx45.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx45.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx45.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx45.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx45.Location = New System.Drawing.Point(510, 25)
        PanelEx45.Margin = New System.Windows.Forms.Padding(0)
        PanelEx45.Name = "PanelEx45"
        PanelEx45.Size = New System.Drawing.Size(1, 208)
        PanelEx45.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx45.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx45.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx45.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx45.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx45.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx45.Style.GradientAngle = 90
        PanelEx45.TabIndex = 2
        '
        'PanelEx46
        '
        PanelEx46.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx46.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx46.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx46.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx46.Location = New System.Drawing.Point(1, 233)
        PanelEx46.Margin = New System.Windows.Forms.Padding(0)
        PanelEx46.Name = "PanelEx46"
        PanelEx46.Size = New System.Drawing.Size(509, 1)
        PanelEx46.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx46.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx46.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx46.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx46.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx46.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx46.Style.GradientAngle = 90
        PanelEx46.TabIndex = 3
        '
        'LabelX10
        '
        LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX10.ForeColor = System.Drawing.Color.Black
        LabelX10.Location = New System.Drawing.Point(99, 22)
        LabelX10.Name = "LabelX10"
        LabelX10.Size = New System.Drawing.Size(778, 49)
        LabelX10.TabIndex = 163
        LabelX10.Text = resources.GetString("LabelX10.Text")
        LabelX10.WordWrap = True
        '
        'TableLayoutPanel10
        '
        TableLayoutPanel10.ColumnCount = 3
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel10.Controls.Add(Panel5, 1, 1)
        TableLayoutPanel10.Controls.Add(PanelEx17, 0, 0)
        TableLayoutPanel10.Controls.Add(PanelEx18, 0, 1)
        TableLayoutPanel10.Controls.Add(PanelEx19, 2, 1)
        TableLayoutPanel10.Controls.Add(PanelEx20, 1, 2)
        TableLayoutPanel10.Location = New System.Drawing.Point(33, 105)
        TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel10.Name = "TableLayoutPanel10"
        TableLayoutPanel10.RowCount = 3
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel10.Size = New System.Drawing.Size(372, 366)
        TableLayoutPanel10.TabIndex = 502
        '
        'Panel5
        '
        Panel5.BackColor = System.Drawing.Color.White
        Panel5.Controls.Add(excelbox)
        Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Panel5.Location = New System.Drawing.Point(1, 25)
        Panel5.Margin = New System.Windows.Forms.Padding(0)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(370, 340)
        Panel5.TabIndex = 0
        '
        'excelbox
        '
        excelbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        excelbox.Dock = System.Windows.Forms.DockStyle.Fill
        excelbox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        excelbox.FormattingEnabled = True
        excelbox.ItemHeight = 16
        excelbox.Location = New System.Drawing.Point(0, 0)
        excelbox.Name = "excelbox"
        excelbox.Size = New System.Drawing.Size(370, 340)
        excelbox.TabIndex = 10
        '
        'PanelEx17
        '
        PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        TableLayoutPanel10.SetColumnSpan(PanelEx17, 3)
        PanelEx17.Controls.Add(TableLayoutPanel11)
        PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx17.Location = New System.Drawing.Point(0, 0)
        PanelEx17.Margin = New System.Windows.Forms.Padding(0)
        PanelEx17.Name = "PanelEx17"
        PanelEx17.Size = New System.Drawing.Size(372, 25)
        PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx17.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        PanelEx17.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx17.Style.GradientAngle = 90
        PanelEx17.TabIndex = 0
        '
        'TableLayoutPanel11
        '
        TableLayoutPanel11.ColumnCount = 1
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel11.Controls.Add(LabelX13, 0, 0)
        TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel11.Name = "TableLayoutPanel11"
        TableLayoutPanel11.RowCount = 1
        TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel11.Size = New System.Drawing.Size(372, 25)
        TableLayoutPanel11.TabIndex = 137
        '
        'LabelX13
        '
        LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX13.Location = New System.Drawing.Point(3, 3)
        LabelX13.Name = "LabelX13"
        LabelX13.PaddingLeft = 5
        LabelX13.Size = New System.Drawing.Size(366, 19)
        LabelX13.TabIndex = 0
        LabelX13.Text = "Excel Linked Selections"
        LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx18
        '
        PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx18.Location = New System.Drawing.Point(0, 25)
        PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        PanelEx18.Name = "PanelEx18"
        PanelEx18.Size = New System.Drawing.Size(1, 340)
        PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx18.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx18.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx18.Style.GradientAngle = 90
        PanelEx18.TabIndex = 1
        '
        'PanelEx19
        '
        PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx19.Location = New System.Drawing.Point(371, 25)
        PanelEx19.Margin = New System.Windows.Forms.Padding(0)
        PanelEx19.Name = "PanelEx19"
        PanelEx19.Size = New System.Drawing.Size(1, 340)
        PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx19.Style.GradientAngle = 90
        PanelEx19.TabIndex = 2
        '
        'PanelEx20
        '
        PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx20.Location = New System.Drawing.Point(1, 365)
        PanelEx20.Margin = New System.Windows.Forms.Padding(0)
        PanelEx20.Name = "PanelEx20"
        PanelEx20.Size = New System.Drawing.Size(370, 1)
        PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx20.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx20.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx20.Style.GradientAngle = 90
        PanelEx20.TabIndex = 3
        '
        'SuperTabItem8
        '
        SuperTabItem8.AttachedControl = SuperTabControlPanel7
        SuperTabItem8.FixedTabSize = New System.Drawing.Size(115, 0)
        SuperTabItem8.GlobalItem = False
        SuperTabItem8.Name = "SuperTabItem8"
        SuperTabItem8.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperTabItem8.Symbol = ChrW(&HF1C3)
        SuperTabItem8.SymbolColor = System.Drawing.Color.SteelBlue
        SuperTabItem8.SymbolSize = 15.0!
        SuperTabItem8.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperTabItem8.Text = "Link to Excel"
        '
        'SuperTabControlPanel8
        '
        SuperTabControlPanel8.Controls.Add(Panel16)
        SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        SuperTabControlPanel8.Location = New System.Drawing.Point(0, 33)
        SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        SuperTabControlPanel8.Size = New System.Drawing.Size(982, 626)
        SuperTabControlPanel8.TabIndex = 0
        SuperTabControlPanel8.TabItem = SuperTabItem9
        '
        'Panel16
        '
        Panel16.Controls.Add(TableLayoutPanel30)
        Panel16.Controls.Add(PanelEx59)
        Panel16.Controls.Add(LabelX11)
        Panel16.Controls.Add(TableLayoutPanel5)
        Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Panel16.Location = New System.Drawing.Point(0, 0)
        Panel16.Margin = New System.Windows.Forms.Padding(0)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(982, 626)
        Panel16.TabIndex = 503
        '
        'TableLayoutPanel30
        '
        TableLayoutPanel30.ColumnCount = 3
        TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel30.Controls.Add(Panel25, 1, 1)
        TableLayoutPanel30.Controls.Add(PanelEx67, 0, 0)
        TableLayoutPanel30.Controls.Add(PanelEx68, 0, 1)
        TableLayoutPanel30.Controls.Add(PanelEx69, 2, 1)
        TableLayoutPanel30.Controls.Add(PanelEx70, 1, 2)
        TableLayoutPanel30.Location = New System.Drawing.Point(190, 46)
        TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel30.Name = "TableLayoutPanel30"
        TableLayoutPanel30.RowCount = 3
        TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        TableLayoutPanel30.Size = New System.Drawing.Size(786, 567)
        TableLayoutPanel30.TabIndex = 547
        '
        'Panel25
        '
        Panel25.BackColor = System.Drawing.Color.White
        Panel25.Controls.Add(TableLayoutPanel32)
        Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Panel25.Location = New System.Drawing.Point(1, 25)
        Panel25.Margin = New System.Windows.Forms.Padding(0)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(784, 541)
        Panel25.TabIndex = 0
        '
        'TableLayoutPanel32
        '
        TableLayoutPanel32.ColumnCount = 1
        TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel32.Controls.Add(SuperTabControl4, 0, 0)
        TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel32.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel32.Name = "TableLayoutPanel32"
        TableLayoutPanel32.RowCount = 1
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel32.Size = New System.Drawing.Size(784, 541)
        TableLayoutPanel32.TabIndex = 0
        '
        'SuperTabControl4
        '
        SuperTabControl4.ControlBox.CloseBox.Name = ""
        SuperTabControl4.ControlBox.MenuBox.Name = ""
        SuperTabControl4.ControlBox.Name = ""
        SuperTabControl4.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {SuperTabControl4.ControlBox.MenuBox, SuperTabControl4.ControlBox.CloseBox})
        SuperTabControl4.ControlBox.Visible = False
        SuperTabControl4.Controls.Add(SuperTabControlPanel13)
        SuperTabControl4.Controls.Add(SuperTabControlPanel20)
        SuperTabControl4.Controls.Add(SuperTabControlPanel17)
        SuperTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        SuperTabControl4.Location = New System.Drawing.Point(2, 2)
        SuperTabControl4.Margin = New System.Windows.Forms.Padding(2)
        SuperTabControl4.Name = "SuperTabControl4"
        SuperTabControl4.ReorderTabsEnabled = True
        SuperTabControl4.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperTabControl4.SelectedTabIndex = 0
        SuperTabControl4.Size = New System.Drawing.Size(780, 537)
        SuperTabControl4.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperTabControl4.TabIndex = 543
        SuperTabControl4.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {SuperTabItem14, SuperTabItem18, SuperTabItem12})
        SuperTabLinearGradientColorTable2.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabColorTable2.Background = SuperTabLinearGradientColorTable2
        SuperTabControl4.TabStripColor = SuperTabColorTable2
        SuperTabControl4.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.BackstageForm
        SuperTabControl4.Text = "SuperTabControl4"
        '
        'SuperTabControlPanel13
        '
        SuperTabControlPanel13.Controls.Add(Panel43)
        SuperTabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        SuperTabControlPanel13.Location = New System.Drawing.Point(0, 33)
        SuperTabControlPanel13.Margin = New System.Windows.Forms.Padding(1)
        SuperTabControlPanel13.Name = "SuperTabControlPanel13"
        SuperTabControlPanel13.Size = New System.Drawing.Size(780, 504)
        SuperTabControlPanel13.TabIndex = 0
        SuperTabControlPanel13.TabItem = SuperTabItem14
        '
        'Panel43
        '
        Panel43.BackColor = System.Drawing.Color.White
        Panel43.Controls.Add(PanelEx86)
        Panel43.Controls.Add(TableLayoutPanel44)
        Panel43.Controls.Add(TableLayoutPanel43)
        Panel43.Controls.Add(jsonrefreshcheck)
        Panel43.Controls.Add(PanelEx39)
        Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Panel43.Location = New System.Drawing.Point(0, 0)
        Panel43.Margin = New System.Windows.Forms.Padding(0)
        Panel43.Name = "Panel43"
        Panel43.Size = New System.Drawing.Size(780, 504)
        Panel43.TabIndex = 165
        '
        'PanelEx86
        '
        PanelEx86.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx86.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    End Sub
End Class
