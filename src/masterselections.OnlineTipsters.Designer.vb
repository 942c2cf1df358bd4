Partial Class masterselections
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim DataGridViewCellStyle174 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle171 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle172 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelEx86.Controls.Add(Me.ButtonX11)
        Me.PanelEx86.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx86.Location = New System.Drawing.Point(8, 461)
        Me.PanelEx86.Name = "PanelEx86"
        Me.PanelEx86.Size = New System.Drawing.Size(196, 34)
        Me.PanelEx86.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx86.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx86.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx86.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx86.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx86.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx86.Style.GradientAngle = 90
        Me.PanelEx86.TabIndex = 551
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Image = CType(resources.GetObject("ButtonX11.Image"), System.Drawing.Image)
        Me.ButtonX11.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(196, 34)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX11.Symbol = ChrW(&HF0C7)
        Me.ButtonX11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX11.SymbolSize = 16.0!
        Me.ButtonX11.TabIndex = 14
        Me.ButtonX11.Text = "Save Settings Only"
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 3
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.Panel32, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx82, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx83, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx84, 2, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx85, 1, 2)
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(11, 79)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 3
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(746, 330)
        Me.TableLayoutPanel44.TabIndex = 544
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Controls.Add(Me.displaytipsters)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(1, 28)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(744, 301)
        Me.Panel32.TabIndex = 0
        '
        'displaytipsters
        '
        Me.displaytipsters.AllowUserToAddRows = False
        Me.displaytipsters.AllowUserToDeleteRows = False
        Me.displaytipsters.AllowUserToResizeColumns = False
        Me.displaytipsters.AllowUserToResizeRows = False
        Me.displaytipsters.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.displaytipsters.BackgroundColor = System.Drawing.Color.White
        Me.displaytipsters.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle174.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle174.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle174.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle174.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle174.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle174.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle174.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaytipsters.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle174
        Me.displaytipsters.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle171.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle171.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle171.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle171.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle171.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle171.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.displaytipsters.DefaultCellStyle = DataGridViewCellStyle171
        Me.displaytipsters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.displaytipsters.EnableHeadersVisualStyles = False
        Me.displaytipsters.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.displaytipsters.Location = New System.Drawing.Point(0, 0)
        Me.displaytipsters.Name = "displaytipsters"
        Me.displaytipsters.ReadOnly = True
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle172.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle172.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle172.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle172.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle172.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle172.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaytipsters.RowHeadersDefaultCellStyle = DataGridViewCellStyle172
        Me.displaytipsters.RowHeadersVisible = False
        Me.displaytipsters.Size = New System.Drawing.Size(744, 301)
        Me.displaytipsters.TabIndex = 0
        '
        'PanelEx82
        '
        Me.PanelEx82.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx82.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel44.SetColumnSpan(Me.PanelEx82, 3)
        Me.PanelEx82.Controls.Add(Me.TableLayoutPanel47)
        Me.PanelEx82.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx82.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx82.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx82.Name = "PanelEx82"
        Me.PanelEx82.Size = New System.Drawing.Size(746, 28)
        Me.PanelEx82.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx82.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx82.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx82.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx82.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx82.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx82.Style.GradientAngle = 90
        Me.PanelEx82.TabIndex = 0
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.ColumnCount = 1
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.TableLayoutPanel46, 0, 0)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 1
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(746, 28)
        Me.TableLayoutPanel47.TabIndex = 137
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 5
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 255.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.LabelX61, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ButtonX5, 4, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Panel42, 0, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(746, 28)
        Me.TableLayoutPanel46.TabIndex = 548
        '
        'LabelX61
        '
        '
        '
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX61.ForeColor = System.Drawing.Color.White
        Me.LabelX61.Location = New System.Drawing.Point(293, 3)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.PaddingLeft = 5
        Me.LabelX61.Size = New System.Drawing.Size(240, 22)
        Me.LabelX61.TabIndex = 0
        Me.LabelX61.Text = "Available Service/Tipster Systems"
        Me.LabelX61.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Location = New System.Drawing.Point(708, 2)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(36, 24)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.Symbol = "57384"
        Me.ButtonX5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX5.SymbolSize = 16.0!
        Me.ButtonX5.TabIndex = 1
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.White
        Me.Panel42.Controls.Add(Me.TableLayoutPanel61)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(1, 1)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(253, 26)
        Me.Panel42.TabIndex = 2
        '
        'TableLayoutPanel61
        '
        Me.TableLayoutPanel61.ColumnCount = 5
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.filter2, 4, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelX72, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.filter1, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelX73, 3, 0)
        Me.TableLayoutPanel61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 1
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(253, 26)
        Me.TableLayoutPanel61.TabIndex = 0
        '
        'filter2
        '
        Me.filter2.DisplayMember = "Text"
        Me.filter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filter2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.filter2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filter2.FormattingEnabled = True
        Me.filter2.ItemHeight = 17
        Me.filter2.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17})
        Me.filter2.Location = New System.Drawing.Point(188, 1)
        Me.filter2.Margin = New System.Windows.Forms.Padding(1)
        Me.filter2.Name = "filter2"
        Me.filter2.Size = New System.Drawing.Size(64, 23)
        Me.filter2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.filter2.TabIndex = 2
        Me.filter2.Text = "All"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "All"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "UK/IRE"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "USA"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "AUS"
        '
        'LabelX72
        '
        '
        '
        '
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.Location = New System.Drawing.Point(1, 1)
        Me.LabelX72.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(40, 24)
        Me.LabelX72.TabIndex = 0
        Me.LabelX72.Text = "Sport :"
        Me.LabelX72.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'filter1
        '
        Me.filter1.DisplayMember = "Text"
        Me.filter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filter1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.filter1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filter1.FormattingEnabled = True
        Me.filter1.ItemHeight = 17
        Me.filter1.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem18, Me.ComboItem12, Me.ComboItem13, Me.ComboItem19})
        Me.filter1.Location = New System.Drawing.Point(43, 1)
        Me.filter1.Margin = New System.Windows.Forms.Padding(1)
        Me.filter1.Name = "filter1"
        Me.filter1.Size = New System.Drawing.Size(83, 23)
        Me.filter1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.filter1.TabIndex = 1
        Me.filter1.Text = "All"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "All"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Greyhound"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Horse"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Soccer"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Tennis"
        '
        'LabelX73
        '
        '
        '
        '
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX73.Location = New System.Drawing.Point(133, 1)
        Me.LabelX73.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(53, 24)
        Me.LabelX73.TabIndex = 2
        Me.LabelX73.Text = "Country :"
        Me.LabelX73.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx83
        '
        Me.PanelEx83.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx83.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx83.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx83.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx83.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx83.Name = "PanelEx83"
        Me.PanelEx83.Size = New System.Drawing.Size(1, 301)
        Me.PanelEx83.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx83.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx83.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx83.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx83.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx83.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx83.Style.GradientAngle = 90
        Me.PanelEx83.TabIndex = 1
        '
        'PanelEx84
        '
        Me.PanelEx84.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx84.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx84.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx84.Location = New System.Drawing.Point(745, 28)
        Me.PanelEx84.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx84.Name = "PanelEx84"
        Me.PanelEx84.Size = New System.Drawing.Size(1, 301)
        Me.PanelEx84.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx84.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx84.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx84.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx84.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx84.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx84.Style.GradientAngle = 90
        Me.PanelEx84.TabIndex = 2
        '
        'PanelEx85
        '
        Me.PanelEx85.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx85.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx85.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx85.Location = New System.Drawing.Point(1, 329)
        Me.PanelEx85.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx85.Name = "PanelEx85"
        Me.PanelEx85.Size = New System.Drawing.Size(744, 1)
        Me.PanelEx85.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx85.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx85.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx85.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx85.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx85.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx85.Style.GradientAngle = 90
        Me.PanelEx85.TabIndex = 3
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 3
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.Panel31, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx40, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx60, 0, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx61, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx81, 1, 2)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(11, 5)
        Me.TableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 3
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(746, 70)
        Me.TableLayoutPanel43.TabIndex = 543
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Controls.Add(Me.TableLayoutPanel42)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(1, 25)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(744, 44)
        Me.Panel31.TabIndex = 0
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 3
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX29, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.jsontipstertext, 1, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelX57, 0, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.jsonurltext, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Panel49, 2, 0)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TableLayoutPanel42.RowCount = 2
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(744, 44)
        Me.TableLayoutPanel42.TabIndex = 538
        '
        'LabelX29
        '
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(3, 3)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(124, 16)
        Me.LabelX29.TabIndex = 532
        Me.LabelX29.Text = "Direct URL - "
        '
        'jsontipstertext
        '
        '
        '
        '
        Me.jsontipstertext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsontipstertext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsontipstertext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontipstertext.Location = New System.Drawing.Point(133, 25)
        Me.jsontipstertext.Name = "jsontipstertext"
        Me.jsontipstertext.Size = New System.Drawing.Size(500, 16)
        Me.jsontipstertext.TabIndex = 533
        Me.jsontipstertext.Text = "None"
        '
        'LabelX57
        '
        '
        '
        '
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX57.ForeColor = System.Drawing.Color.Black
        Me.LabelX57.Location = New System.Drawing.Point(3, 25)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(124, 16)
        Me.LabelX57.TabIndex = 534
        Me.LabelX57.Text = "Service/System -"
        '
        'jsonurltext
        '
        '
        '
        '
        Me.jsonurltext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonurltext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonurltext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonurltext.Location = New System.Drawing.Point(133, 3)
        Me.jsonurltext.Name = "jsonurltext"
        Me.jsonurltext.Size = New System.Drawing.Size(500, 16)
        Me.jsonurltext.TabIndex = 531
        Me.jsonurltext.Text = "None"
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.PanelEx131)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(639, 8)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.Panel49.Name = "Panel49"
        Me.TableLayoutPanel42.SetRowSpan(Me.Panel49, 2)
        Me.Panel49.Size = New System.Drawing.Size(99, 28)
        Me.Panel49.TabIndex = 535
        '
        'PanelEx131
        '
        Me.PanelEx131.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx131.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx131.Controls.Add(Me.ButtonX20)
        Me.PanelEx131.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx131.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx131.Name = "PanelEx131"
        Me.PanelEx131.Size = New System.Drawing.Size(99, 28)
        Me.PanelEx131.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx131.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx131.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx131.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx131.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx131.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx131.Style.GradientAngle = 90
        Me.PanelEx131.TabIndex = 561
        '
        'ButtonX20
        '
        Me.ButtonX20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX20.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX20.Image = CType(resources.GetObject("ButtonX20.Image"), System.Drawing.Image)
        Me.ButtonX20.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX20.Name = "ButtonX20"
        Me.ButtonX20.Size = New System.Drawing.Size(99, 28)
        Me.ButtonX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX20.Symbol = ChrW(&HF00D)
        Me.ButtonX20.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX20.SymbolSize = 16.0!
        Me.ButtonX20.TabIndex = 14
        Me.ButtonX20.Text = "Set to None"
        '
        'PanelEx40
        '
        Me.PanelEx40.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel43.SetColumnSpan(Me.PanelEx40, 3)
        Me.PanelEx40.Controls.Add(Me.TableLayoutPanel45)
        Me.PanelEx40.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx40.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx40.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx40.Name = "PanelEx40"
        Me.PanelEx40.Size = New System.Drawing.Size(746, 25)
        Me.PanelEx40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx40.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx40.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx40.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx40.Style.GradientAngle = 90
        Me.PanelEx40.TabIndex = 0
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 1
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.LabelX63, 0, 0)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 1
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(746, 25)
        Me.TableLayoutPanel45.TabIndex = 137
        '
        'LabelX63
        '
        '
        '
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX63.ForeColor = System.Drawing.Color.White
        Me.LabelX63.Location = New System.Drawing.Point(3, 3)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.PaddingLeft = 5
        Me.LabelX63.Size = New System.Drawing.Size(740, 19)
        Me.LabelX63.TabIndex = 0
        Me.LabelX63.Text = "Current Service/Tipster In Use"
        Me.LabelX63.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx60
        '
        Me.PanelEx60.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx60.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx60.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx60.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx60.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx60.Name = "PanelEx60"
        Me.PanelEx60.Size = New System.Drawing.Size(1, 44)
        Me.PanelEx60.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx60.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx60.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx60.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx60.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx60.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx60.Style.GradientAngle = 90
        Me.PanelEx60.TabIndex = 1
        '
        'PanelEx61
        '
        Me.PanelEx61.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx61.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx61.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx61.Location = New System.Drawing.Point(745, 25)
        Me.PanelEx61.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx61.Name = "PanelEx61"
        Me.PanelEx61.Size = New System.Drawing.Size(1, 44)
        Me.PanelEx61.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx61.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx61.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx61.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx61.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx61.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx61.Style.GradientAngle = 90
        Me.PanelEx61.TabIndex = 2
        '
        'PanelEx81
        '
        Me.PanelEx81.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx81.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx81.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx81.Location = New System.Drawing.Point(1, 69)
        Me.PanelEx81.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx81.Name = "PanelEx81"
        Me.PanelEx81.Size = New System.Drawing.Size(744, 1)
        Me.PanelEx81.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx81.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx81.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx81.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx81.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx81.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx81.Style.GradientAngle = 90
        Me.PanelEx81.TabIndex = 3
        '
        'jsonrefreshcheck
        '
        '
        '
        '
        Me.jsonrefreshcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonrefreshcheck.Checked = True
        Me.jsonrefreshcheck.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.jsonrefreshcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.jsonrefreshcheck.CheckValue = "Y"
        Me.jsonrefreshcheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonrefreshcheck.Location = New System.Drawing.Point(11, 422)
        Me.jsonrefreshcheck.Name = "jsonrefreshcheck"
        Me.jsonrefreshcheck.Size = New System.Drawing.Size(745, 36)
        Me.jsonrefreshcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsonrefreshcheck.TabIndex = 524
        Me.jsonrefreshcheck.Text = "Refresh Tipster Selections just before the Hour, Every Hour. Accurate to - 15 Min" &
    "utes. Gruss MUST be connected and Tipsters Master Switch MUST be also be ON."
        '
        'PanelEx39
        '
        Me.PanelEx39.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx39.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx39.Controls.Add(Me.ButtonX8)
        Me.PanelEx39.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx39.Location = New System.Drawing.Point(462, 461)
        Me.PanelEx39.Name = "PanelEx39"
        Me.PanelEx39.Size = New System.Drawing.Size(291, 34)
        Me.PanelEx39.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx39.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx39.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx39.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx39.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx39.Style.GradientAngle = 90
        Me.PanelEx39.TabIndex = 503
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Image = CType(resources.GetObject("ButtonX8.Image"), System.Drawing.Image)
        Me.ButtonX8.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(291, 34)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX8.Symbol = ChrW(&HF021)
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.TabIndex = 14
        Me.ButtonX8.Text = "Save Settings and Attempt Refresh"
        '
        'SuperTabItem14
        '
        Me.SuperTabItem14.AttachedControl = Me.SuperTabControlPanel13
        Me.SuperTabItem14.FixedTabSize = New System.Drawing.Size(200, 0)
        Me.SuperTabItem14.GlobalItem = False
        Me.SuperTabItem14.Name = "SuperTabItem14"
        Me.SuperTabItem14.Symbol = "59524"
        Me.SuperTabItem14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem14.SymbolSize = 15.0!
        Me.SuperTabItem14.Text = "Online Tipsters"
        '
        'SuperTabControlPanel20
        '
        Me.SuperTabControlPanel20.Controls.Add(Me.Panel65)
        Me.SuperTabControlPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel20.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel20.Name = "SuperTabControlPanel20"
        Me.SuperTabControlPanel20.Size = New System.Drawing.Size(780, 504)
        Me.SuperTabControlPanel20.TabIndex = 1
        Me.SuperTabControlPanel20.TabItem = Me.SuperTabItem12
        '
        'Panel65
        '
        Me.Panel65.Controls.Add(Me.PanelEx198)
        Me.Panel65.Controls.Add(Me.TableLayoutPanel114)
        Me.Panel65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel65.Location = New System.Drawing.Point(0, 0)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Padding = New System.Windows.Forms.Padding(40, 60, 40, 60)
        Me.Panel65.Size = New System.Drawing.Size(780, 504)
        Me.Panel65.TabIndex = 1
        '
        'PanelEx198
        '
        Me.PanelEx198.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx198.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx198.Controls.Add(Me.ButtonX31)
        Me.PanelEx198.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx198.Location = New System.Drawing.Point(246, 404)
        Me.PanelEx198.Name = "PanelEx198"
        Me.PanelEx198.Size = New System.Drawing.Size(302, 38)
        Me.PanelEx198.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx198.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx198.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx198.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx198.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx198.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx198.Style.GradientAngle = 90
        Me.PanelEx198.TabIndex = 523
        Me.PanelEx198.Text = "PanelEx56"
        '
        'ButtonX31
        '
        Me.ButtonX31.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX31.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX31.Image = CType(resources.GetObject("ButtonX31.Image"), System.Drawing.Image)
        Me.ButtonX31.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX31.Name = "ButtonX31"
        Me.ButtonX31.Size = New System.Drawing.Size(302, 38)
        Me.ButtonX31.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX31.Symbol = ChrW(&HF0C7)
        Me.ButtonX31.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX31.SymbolSize = 16.0!
        Me.ButtonX31.TabIndex = 13
        Me.ButtonX31.Text = "Confirm Changes"
        '
        'TableLayoutPanel114
        '
        Me.TableLayoutPanel114.ColumnCount = 3
        Me.TableLayoutPanel114.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel114.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel114.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel114.Controls.Add(Me.Panel71, 1, 1)
        Me.TableLayoutPanel114.Controls.Add(Me.PanelEx207, 0, 0)
        Me.TableLayoutPanel114.Controls.Add(Me.PanelEx208, 0, 1)
        Me.TableLayoutPanel114.Controls.Add(Me.PanelEx209, 2, 1)
        Me.TableLayoutPanel114.Controls.Add(Me.PanelEx210, 1, 2)
        Me.TableLayoutPanel114.Location = New System.Drawing.Point(125, 61)
        Me.TableLayoutPanel114.Name = "TableLayoutPanel114"
        Me.TableLayoutPanel114.RowCount = 3
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel114.Size = New System.Drawing.Size(556, 192)
        Me.TableLayoutPanel114.TabIndex = 516
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.White
        Me.Panel71.Controls.Add(Me.TableLayoutPanel99)
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel71.Location = New System.Drawing.Point(1, 25)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(554, 166)
        Me.Panel71.TabIndex = 0
        '
        'TableLayoutPanel99
        '
        Me.TableLayoutPanel99.ColumnCount = 2
        Me.TableLayoutPanel99.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel99.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel99.Controls.Add(Me.day1c, 1, 3)
        Me.TableLayoutPanel99.Controls.Add(Me.day2c, 0, 0)
        Me.TableLayoutPanel99.Controls.Add(Me.day3c, 1, 0)
        Me.TableLayoutPanel99.Controls.Add(Me.day4c, 0, 1)
        Me.TableLayoutPanel99.Controls.Add(Me.day5c, 1, 1)
        Me.TableLayoutPanel99.Controls.Add(Me.day6c, 0, 2)
        Me.TableLayoutPanel99.Controls.Add(Me.day7c, 0, 3)
        Me.TableLayoutPanel99.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel99.Location = New System.Drawing.Point(137, 12)
        Me.TableLayoutPanel99.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel99.Name = "TableLayoutPanel99"
        Me.TableLayoutPanel99.RowCount = 4
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel99.Size = New System.Drawing.Size(272, 140)
        Me.TableLayoutPanel99.TabIndex = 11
        '
        'day1c
        '
        '
        '
        '
        Me.day1c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day1c.Location = New System.Drawing.Point(137, 106)
        Me.day1c.Margin = New System.Windows.Forms.Padding(1)
        Me.day1c.Name = "day1c"
        Me.day1c.Size = New System.Drawing.Size(134, 33)
        Me.day1c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.day2c.Size = New System.Drawing.Size(134, 33)
        Me.day2c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.day3c.Location = New System.Drawing.Point(137, 1)
        Me.day3c.Margin = New System.Windows.Forms.Padding(1)
        Me.day3c.Name = "day3c"
        Me.day3c.Size = New System.Drawing.Size(134, 33)
        Me.day3c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.day4c.Location = New System.Drawing.Point(1, 36)
        Me.day4c.Margin = New System.Windows.Forms.Padding(1)
        Me.day4c.Name = "day4c"
        Me.day4c.Size = New System.Drawing.Size(134, 33)
        Me.day4c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.day5c.Location = New System.Drawing.Point(137, 36)
        Me.day5c.Margin = New System.Windows.Forms.Padding(1)
        Me.day5c.Name = "day5c"
        Me.day5c.Size = New System.Drawing.Size(134, 33)
        Me.day5c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.day6c.Location = New System.Drawing.Point(1, 71)
    End Sub

End Class
