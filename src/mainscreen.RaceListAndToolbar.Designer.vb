Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grusswait.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.grusswait.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.grusswait.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.grusswait.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.grusswait.Style.GradientAngle = 90
        Me.grusswait.TabIndex = 59
        Me.grusswait.Visible = False
        Me.LabelX28.BackgroundImage = CType(resources.GetObject("LabelX28.BackgroundImage"), System.Drawing.Image)
        Me.LabelX28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(5, 90)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(45, 28)
        Me.LabelX28.TabIndex = 1
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.ForeColor = System.Drawing.Color.Black
        Me.LabelX25.Location = New System.Drawing.Point(54, 101)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(142, 17)
        Me.LabelX25.TabIndex = 0
        Me.LabelX25.Text = "Waiting for Gruss....."
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX25.WordWrap = True
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX30.Location = New System.Drawing.Point(1, 1)
        Me.LabelX30.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(198, 86)
        Me.LabelX30.TabIndex = 2
        Me.LabelX30.Text = "Please wait whilst Gruss completes a full Market Refresh. This can take anywhere " & _
            "between 5 to 30 seconds. "
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX30.WordWrap = True
        '
        'racelist
        '
        Me.racelist.AllowUserToAddRows = False
        Me.racelist.AllowUserToDeleteRows = False
        Me.racelist.AllowUserToResizeColumns = False
        Me.racelist.AllowUserToResizeRows = False
        Me.racelist.BackgroundColor = System.Drawing.Color.White
        Me.racelist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.racelist.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.racelist.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.racelist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.racelist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.racelist.DefaultCellStyle = DataGridViewCellStyle50
        Me.racelist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.racelist.EnableHeadersVisualStyles = False
        Me.racelist.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.racelist.HighlightSelectedColumnHeaders = False
        Me.racelist.Location = New System.Drawing.Point(0, 0)
        Me.racelist.MultiSelect = False
        Me.racelist.Name = "racelist"
        Me.racelist.ReadOnly = True
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.racelist.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.racelist.RowHeadersVisible = False
        Me.racelist.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.racelist.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.racelist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.racelist.ShowEditingIcon = False
        Me.racelist.Size = New System.Drawing.Size(236, 249)
        Me.racelist.TabIndex = 10
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.TableLayoutPanel6.SetColumnSpan(Me.PanelEx5, 3)
        Me.PanelEx5.Controls.Add(Me.TableLayoutPanel7)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(238, 28)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonX31, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonX22, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.racelisttitle, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonX21, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(238, 28)
        Me.TableLayoutPanel7.TabIndex = 10
        '
        'ButtonX31
        '
        Me.ButtonX31.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX31.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX31.Location = New System.Drawing.Point(181, 3)
        Me.ButtonX31.Name = "ButtonX31"
        Me.ButtonX31.Size = New System.Drawing.Size(24, 22)
        Me.ButtonX31.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX31.Symbol = "57396"
        Me.ButtonX31.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX31.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX31.SymbolSize = 15.0!
        Me.ButtonX31.TabIndex = 57
        '
        'ButtonX22
        '
        Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX22.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX22.Location = New System.Drawing.Point(211, 3)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(24, 22)
        Me.ButtonX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX22.Symbol = "58919"
        Me.ButtonX22.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX22.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX22.SymbolSize = 16.0!
        Me.ButtonX22.TabIndex = 56
        '
        'racelisttitle
        '
        Me.racelisttitle.BackColor = System.Drawing.Color.Transparent
        Me.racelisttitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.racelisttitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.racelisttitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.racelisttitle.Image = CType(resources.GetObject("racelisttitle.Image"), System.Drawing.Image)
        Me.racelisttitle.Location = New System.Drawing.Point(0, 0)
        Me.racelisttitle.Margin = New System.Windows.Forms.Padding(0)
        Me.racelisttitle.Name = "racelisttitle"
        Me.racelisttitle.Size = New System.Drawing.Size(148, 28)
        Me.SuperTooltip2.SetSuperTooltip(Me.racelisttitle, New DevComponents.DotNetBar.SuperTooltipInfo("None", "", "None", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.racelisttitle.Symbol = ChrW(&HF073)
        Me.racelisttitle.SymbolColor = System.Drawing.Color.SteelBlue
        Me.racelisttitle.SymbolSize = 14.0!
        Me.racelisttitle.TabIndex = 9
        Me.racelisttitle.Text = "Todays Race List "
        Me.racelisttitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX21
        '
        Me.ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX21.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX21.Location = New System.Drawing.Point(151, 3)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(24, 22)
        Me.ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX21.Symbol = "57404"
        Me.ButtonX21.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX21.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX21.SymbolSize = 16.0!
        Me.ButtonX21.TabIndex = 52
        '
        'PanelEx52
        '
        Me.PanelEx52.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx52.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx52.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx52.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx52.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx52.Name = "PanelEx52"
        Me.TableLayoutPanel6.SetRowSpan(Me.PanelEx52, 2)
        Me.PanelEx52.Size = New System.Drawing.Size(1, 252)
        Me.PanelEx52.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx52.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx52.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx52.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx52.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx52.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx52.Style.GradientAngle = 90
        Me.PanelEx52.TabIndex = 1
        '
        'PanelEx53
        '
        Me.PanelEx53.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx53.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx53.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx53.Location = New System.Drawing.Point(237, 28)
        Me.PanelEx53.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx53.Name = "PanelEx53"
        Me.TableLayoutPanel6.SetRowSpan(Me.PanelEx53, 2)
        Me.PanelEx53.Size = New System.Drawing.Size(1, 252)
        Me.PanelEx53.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx53.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx53.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx53.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx53.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx53.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx53.Style.GradientAngle = 90
        Me.PanelEx53.TabIndex = 2
        '
        'PanelEx54
        '
        Me.PanelEx54.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx54.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx54.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx54.Location = New System.Drawing.Point(1, 280)
        Me.PanelEx54.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx54.Name = "PanelEx54"
        Me.PanelEx54.Size = New System.Drawing.Size(236, 1)
        Me.PanelEx54.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx54.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx54.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx54.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx54.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx54.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx54.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx54.Style.GradientAngle = 90
        Me.PanelEx54.TabIndex = 3
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 3)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel24)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1008, 40)
        Me.Panel3.TabIndex = 6
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 14
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Line6, 12, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Line5, 9, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.ButtonX9, 8, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.betdaqpanel, 4, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.ButtonX8, 6, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.connectiontext, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.ButtonX4, 13, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.ButtonX1, 11, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.betfairpanel, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Line4, 7, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(1008, 40)
        Me.TableLayoutPanel24.TabIndex = 0
        Me.TableLayoutPanel24.Tag = "Dark"
        '
        'Line6
        '
        Me.Line6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line6.ForeColor = System.Drawing.Color.Silver
        Me.Line6.Location = New System.Drawing.Point(924, 3)
        Me.Line6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(3, 34)
        Me.Line6.TabIndex = 65
        Me.Line6.Text = "Line6"
        Me.Line6.VerticalLine = True
        Me.Line6.Visible = False
        '
        'Line5
        '
        Me.Line5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line5.ForeColor = System.Drawing.Color.Silver
        Me.Line5.Location = New System.Drawing.Point(738, 3)
        Me.Line5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(8, 34)
        Me.Line5.TabIndex = 65
        Me.Line5.Text = "Line5"
        Me.Line5.VerticalLine = True
        Me.Line5.Visible = False
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.AutoExpandOnClick = True
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX9.Location = New System.Drawing.Point(584, 3)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(151, 34)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX9.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem29, Me.ButtonItem30})
        Me.ButtonX9.Symbol = "59551"
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX9.SymbolSize = 15.0!
        Me.ButtonX9.TabIndex = 63
        Me.ButtonX9.Text = "Selection Hunter"
        '
        'ButtonItem29
        '
        Me.ButtonItem29.GlobalItem = False
        Me.ButtonItem29.Image = CType(resources.GetObject("ButtonItem29.Image"), System.Drawing.Image)
        Me.ButtonItem29.ImageFixedSize = New System.Drawing.Size(25, 20)
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.Text = "UK/IRE Horse Racing"
        '
        'ButtonItem30
        '
        Me.ButtonItem30.BeginGroup = True
        Me.ButtonItem30.GlobalItem = False
        Me.ButtonItem30.Image = CType(resources.GetObject("ButtonItem30.Image"), System.Drawing.Image)
        Me.ButtonItem30.ImageFixedSize = New System.Drawing.Size(25, 15)
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.Text = "UK Greyhound Racing"
        '
        'betdaqpanel
        '
        Me.betdaqpanel.ColumnCount = 1
        Me.betdaqpanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.betdaqpanel.Controls.Add(Me.LabelX15, 0, 0)
        Me.betdaqpanel.Controls.Add(Me.connection2, 0, 1)
        Me.betdaqpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betdaqpanel.Location = New System.Drawing.Point(287, 0)
        Me.betdaqpanel.Margin = New System.Windows.Forms.Padding(0)
        Me.betdaqpanel.Name = "betdaqpanel"
        Me.betdaqpanel.RowCount = 2
        Me.betdaqpanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.betdaqpanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.betdaqpanel.Size = New System.Drawing.Size(85, 40)
        Me.betdaqpanel.TabIndex = 52
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundImage = CType(resources.GetObject("LabelX15.BackgroundImage"), System.Drawing.Image)
        Me.LabelX15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Location = New System.Drawing.Point(5, 2)
        Me.LabelX15.Margin = New System.Windows.Forms.Padding(5, 2, 5, 0)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(75, 12)
        Me.LabelX15.TabIndex = 1
        '
        'connection2
        '
        Me.connection2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.connection2.BackgroundStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.ImageMiddleCenter
        Me.connection2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.connection2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.connection2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection2.Location = New System.Drawing.Point(3, 16)
        Me.connection2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.connection2.Name = "connection2"
        Me.connection2.Size = New System.Drawing.Size(79, 22)
        Me.connection2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.connection2.TabIndex = 0
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX8.Location = New System.Drawing.Point(404, 3)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(166, 34)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX8.Symbol = "59497"
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX8.SymbolSize = 15.0!
        Me.ButtonX8.TabIndex = 12
        Me.ButtonX8.Text = "Global LANTAVAN Settings"
        '
        'connectiontext
        '
        Me.connectiontext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.connectiontext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.connectiontext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.connectiontext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connectiontext.Location = New System.Drawing.Point(2, 4)
        Me.connectiontext.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.connectiontext.Name = "connectiontext"
        Me.connectiontext.Size = New System.Drawing.Size(186, 32)
        Me.connectiontext.TabIndex = 1
        Me.connectiontext.Text = "LANTAVAN - Gruss Connection"
        Me.connectiontext.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.AutoExpandOnClick = True
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX4.Location = New System.Drawing.Point(930, 3)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(76, 34)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem28, Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem25, Me.ButtonItem18, Me.ButtonItem5, Me.ButtonItem4, Me.ButtonItem22, Me.ButtonItem27, Me.ButtonItem17, Me.loggingc, Me.huntercheckbutton})
        Me.ButtonX4.Symbol = "59527"
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX4.SymbolSize = 16.0!
        Me.ButtonX4.TabIndex = 4
        Me.ButtonX4.Text = "Help"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.GlobalItem = False
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Symbol = ChrW(&HF059)
        Me.ButtonItem10.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem10.SymbolSize = 14.0!
        Me.ButtonItem10.Text = "LANTAVAN Help Manual"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.GlobalItem = False
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Symbol = "59403"
        Me.ButtonItem14.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem14.SymbolSize = 14.0!
        Me.ButtonItem14.Text = "Alternative Online Help Manual "
        '
        'ButtonItem15
        '
        Me.ButtonItem15.BeginGroup = True
        Me.ButtonItem15.GlobalItem = False
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Symbol = ChrW(&HF13E)
        Me.ButtonItem15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem15.SymbolSize = 14.0!
        Me.ButtonItem15.Text = "Register LANTAVAN / About"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.BeginGroup = True
        Me.ButtonItem16.GlobalItem = False
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Symbol = ChrW(&HF022)
        Me.ButtonItem16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem16.SymbolSize = 14.0!
        Me.ButtonItem16.Text = "UK/IRE Horse Race Cards"
        '
        'ButtonItem28
        '
        Me.ButtonItem28.GlobalItem = False
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.Symbol = ChrW(&HF022)
        Me.ButtonItem28.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem28.SymbolSize = 14.0!
        Me.ButtonItem28.Text = "UK Greyhound Race Cards"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.BeginGroup = True
        Me.ButtonItem11.GlobalItem = False
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Symbol = "58055"
        Me.ButtonItem11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem11.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem11.SymbolSize = 14.0!
        Me.ButtonItem11.Text = "Open Bet Logs (TXT Files)"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.GlobalItem = False
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem26, Me.ButtonItem3})
        Me.ButtonItem12.Symbol = ChrW(&HF1C0)
        Me.ButtonItem12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem12.SymbolSize = 14.0!
        Me.ButtonItem12.Text = "Database Management "
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Open Bet History Database Folder"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "Open Settings Database Folder"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Backup Settings Database"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Backup Historical Bet Ledger"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Text = "Backup Selection Hunter Database"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Reset ALL System Settings Back to Default"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.BeginGroup = True
        Me.ButtonItem25.GlobalItem = False
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Symbol = ChrW(&HF00E)
        Me.ButtonItem25.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem25.SymbolSize = 14.0!
        Me.ButtonItem25.Text = "Universal System/Series Viewer"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.BeginGroup = True
        Me.ButtonItem18.GlobalItem = False
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Symbol = ChrW(&HF067)
        Me.ButtonItem18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem18.SymbolSize = 14.0!
        Me.ButtonItem18.Text = "Add Manual Bet"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.GlobalItem = False
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Symbol = ChrW(&HF055)
        Me.ButtonItem5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem5.SymbolSize = 14.0!
        Me.ButtonItem5.Text = "Open a NEW Instance of LANTAVAN"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.BeginGroup = True
        Me.ButtonItem4.GlobalItem = False
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19, Me.ButtonItem6})
        Me.ButtonItem4.Symbol = "59403"
        Me.ButtonItem4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem4.SymbolSize = 14.0!
        Me.ButtonItem4.Text = "Racing Post Links"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "Racing Post Cards"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Racing Post Results"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.GlobalItem = False
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem23, Me.ButtonItem24})
        Me.ButtonItem22.Symbol = "59403"
        Me.ButtonItem22.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem22.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem22.SymbolSize = 14.0!
        Me.ButtonItem22.Text = "Timeform Links"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "Timeform Cards"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "Timeform Results"
        '
        'ButtonItem27
        '
        Me.ButtonItem27.BeginGroup = True
        Me.ButtonItem27.GlobalItem = False
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.Symbol = "57539"
        Me.ButtonItem27.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem27.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem27.SymbolSize = 14.0!
        Me.ButtonItem27.Text = "Display Steamers/Drifters Stats Panel"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.GlobalItem = False
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Symbol = "58368"
        Me.ButtonItem17.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem17.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem17.SymbolSize = 14.0!
        Me.ButtonItem17.Text = "View Latest Fast Results"
        '
        'loggingc
        '
        Me.loggingc.BeginGroup = True
        Me.loggingc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.loggingc.GlobalItem = False
        Me.loggingc.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.loggingc.Name = "loggingc"
        Me.loggingc.Text = "Detailed Logging"
        Me.loggingc.Tooltip = "Enable Advanced Logging. Records all events in the daily log. Setting NOT saved o" & _
            "n restart. "
        Me.loggingc.Visible = False
        '
        'huntercheckbutton
        '
        Me.huntercheckbutton.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.huntercheckbutton.GlobalItem = False
        Me.huntercheckbutton.Name = "huntercheckbutton"
        Me.huntercheckbutton.Text = "Upload Hunter Selections to DB ?"
        Me.huntercheckbutton.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(26, 26)
        Me.ButtonX1.Location = New System.Drawing.Point(750, 3)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(171, 34)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.Symbol = ChrW(&HF07C)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 15.0!
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "Historical Bet Ledger"
        '
        'betfairpanel
        '
        Me.betfairpanel.ColumnCount = 1
        Me.betfairpanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.betfairpanel.Controls.Add(Me.betfairicon, 0, 0)
        Me.betfairpanel.Controls.Add(Me.connection, 0, 1)
        Me.betfairpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betfairpanel.Location = New System.Drawing.Point(192, 0)
        Me.betfairpanel.Margin = New System.Windows.Forms.Padding(0)
        Me.betfairpanel.Name = "betfairpanel"
        Me.betfairpanel.RowCount = 3
        Me.betfairpanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.betfairpanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.betfairpanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.betfairpanel.Size = New System.Drawing.Size(85, 40)
        Me.betfairpanel.TabIndex = 13
        '
        'betfairicon
        '
        Me.betfairicon.BackgroundImage = CType(resources.GetObject("betfairicon.BackgroundImage"), System.Drawing.Image)
        Me.betfairicon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.betfairicon.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betfairicon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betfairicon.Location = New System.Drawing.Point(5, 2)
        Me.betfairicon.Margin = New System.Windows.Forms.Padding(5, 2, 5, 0)
        Me.betfairicon.Name = "betfairicon"
        Me.betfairicon.Size = New System.Drawing.Size(75, 12)
        Me.betfairicon.TabIndex = 1
        '
        'connection
        '
        Me.connection.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.connection.BackgroundStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.ImageMiddleCenter
        Me.connection.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.connection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.connection.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection.Location = New System.Drawing.Point(3, 16)
        Me.connection.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.connection.Name = "connection"
        Me.connection.Size = New System.Drawing.Size(79, 22)
        Me.connection.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.connection.TabIndex = 0
        '
        'Line4
        '
        Me.Line4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line4.ForeColor = System.Drawing.Color.Silver
        Me.Line4.Location = New System.Drawing.Point(573, 3)
        Me.Line4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(8, 34)
        Me.Line4.TabIndex = 64
        Me.Line4.Text = "Line4"
        Me.Line4.VerticalLine = True
        Me.Line4.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "LANTAVANHelp.chm"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.GlobalItem = False
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "Run some Update Script"
        '
        'comtimer
        '
        Me.comtimer.Interval = 1000
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Level"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Percentage"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Bookies"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Pro"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon)
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperTooltip1.MaximumWidth = 400
        '
        'SuperTooltip2
        '
        Me.SuperTooltip2.DefaultFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTooltip2.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperTooltip2.PositionBelowControl = False
        '
        'ButtonItem7
        '
        Me.ButtonItem7.GlobalItem = False
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem20, Me.ButtonItem21})
        Me.ButtonItem7.Text = "Timeform Links"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "Timeform Results"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "Timeform Racecards"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "symbol-check-icon.png")
        Me.ImageList1.Images.SetKeyName(1, "Actions-dialog-ok-icon.png")
        Me.ImageList1.Images.SetKeyName(2, "apply.png")
        Me.ImageList1.Images.SetKeyName(3, "Accept-icon.png")
        Me.ImageList1.Images.SetKeyName(4, "star.png")
        Me.ImageList1.Images.SetKeyName(5, "star.png")
        Me.ImageList1.Images.SetKeyName(6, "favorites.png")
        Me.ImageList1.Images.SetKeyName(7, "horse-3-64.png")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "hover.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Black.png")
        Me.ImageList3.Images.SetKeyName(1, "blackmini.png")
        '
        'fastresultstimer
        '
        Me.fastresultstimer.Enabled = True
        Me.fastresultstimer.Interval = 5000
        '
        'mainscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 723)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 762)
        Me.Name = "mainscreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LANTAVAN - The Bet Machine"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.topall.ResumeLayout(False)
        Me.back1.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.NonFlickerSplitContainer4.Panel1.ResumeLayout(False)
        Me.NonFlickerSplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.NonFlickerSplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NonFlickerSplitContainer4.ResumeLayout(False)
        Me.singlepanel4.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.PanelEx71.ResumeLayout(False)
        Me.TableLayoutPanel68.ResumeLayout(False)
        Me.PanelEx72.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.PanelEx73.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.PanelEx86.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.PanelEx90.ResumeLayout(False)
        Me.PanelEx91.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.PanelEx92.ResumeLayout(False)
        Me.TableLayoutPanel96.ResumeLayout(False)
        Me.PanelEx93.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)

    End Sub
End Class
