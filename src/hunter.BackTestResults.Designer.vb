Partial Class hunter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hunter))
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 3
        Me.TableLayoutPanel20.ColumnCount = 3
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Panel8, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx3, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx17, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx20, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.PanelEx21, 1, 2)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 118)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 3
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(994, 227)
        Me.TableLayoutPanel20.TabIndex = 656
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.resultsgridback)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.Location = New System.Drawing.Point(1, 30)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(992, 196)
        Me.Panel8.TabIndex = 0
        '
        'resultsgridback
        '
        Me.resultsgridback.AllowUserToAddRows = False
        Me.resultsgridback.AllowUserToDeleteRows = False
        Me.resultsgridback.BackgroundColor = System.Drawing.Color.White
        Me.resultsgridback.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgridback.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.resultsgridback.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.resultsgridback.DefaultCellStyle = DataGridViewCellStyle11
        Me.resultsgridback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultsgridback.EnableHeadersVisualStyles = False
        Me.resultsgridback.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.resultsgridback.Location = New System.Drawing.Point(0, 0)
        Me.resultsgridback.MultiSelect = False
        Me.resultsgridback.Name = "resultsgridback"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgridback.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.resultsgridback.RowHeadersVisible = False
        Me.resultsgridback.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultsgridback.RowTemplate.Height = 20
        Me.resultsgridback.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resultsgridback.Size = New System.Drawing.Size(992, 196)
        Me.resultsgridback.TabIndex = 3
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel20.SetColumnSpan(Me.PanelEx3, 3)
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel21)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(994, 30)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 0
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 1
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.TableLayoutPanel22, 0, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(994, 30)
        Me.TableLayoutPanel21.TabIndex = 137
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 24
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.PanelEx29, 15, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.exportall, 16, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonX19, 22, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonX15, 20, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonX18, 18, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.strike, 7, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX21, 6, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.limittext, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.placeprofitl, 13, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX26, 12, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX24, 9, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.winprofit, 10, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.countback, 4, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX14, 3, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX15, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(994, 30)
        Me.TableLayoutPanel22.TabIndex = 0
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx29.Controls.Add(Me.ButtonX11)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(775, 3)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx29.Size = New System.Drawing.Size(79, 24)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 538
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX11.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(77, 22)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.Symbol = ChrW(&HF080)
        Me.ButtonX11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX11.SymbolSize = 15.0!
        Me.ButtonX11.TabIndex = 480
        Me.ButtonX11.Text = "Analysis"
        '
        'exportall
        '
        Me.exportall.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.exportall.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.exportall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.exportall.Image = CType(resources.GetObject("exportall.Image"), System.Drawing.Image)
        Me.exportall.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.exportall.Location = New System.Drawing.Point(858, 1)
        Me.exportall.Margin = New System.Windows.Forms.Padding(1)
        Me.exportall.Name = "exportall"
        Me.exportall.Size = New System.Drawing.Size(32, 28)
        Me.exportall.SymbolColor = System.Drawing.Color.SteelBlue
        Me.exportall.SymbolSize = 20.0!
        Me.exportall.TabIndex = 535
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.AutoExpandOnClick = True
        Me.ButtonX19.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX19.Image = CType(resources.GetObject("ButtonX19.Image"), System.Drawing.Image)
        Me.ButtonX19.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX19.Location = New System.Drawing.Point(958, 1)
        Me.ButtonX19.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(33, 28)
        Me.ButtonX19.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6, Me.ButtonItem8})
        Me.ButtonX19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX19.SymbolSize = 20.0!
        Me.ButtonX19.TabIndex = 534
        '
        'ButtonItem6
        '
        Me.ButtonItem6.GlobalItem = False
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Win Market"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.GlobalItem = False
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Place Market"
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Image = CType(resources.GetObject("ButtonX15.Image"), System.Drawing.Image)
        Me.ButtonX15.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX15.Location = New System.Drawing.Point(926, 1)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(28, 28)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSize = 20.0!
        Me.ButtonX15.TabIndex = 534
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Image = CType(resources.GetObject("ButtonX18.Image"), System.Drawing.Image)
        Me.ButtonX18.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX18.Location = New System.Drawing.Point(894, 1)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(28, 28)
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 20.0!
        Me.ButtonX18.TabIndex = 534
        '
        'strike
        '
        Me.strike.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.strike.Dock = System.Windows.Forms.DockStyle.Fill
        Me.strike.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strike.Location = New System.Drawing.Point(396, 0)
        Me.strike.Margin = New System.Windows.Forms.Padding(0)
        Me.strike.Name = "strike"
        Me.strike.Size = New System.Drawing.Size(55, 30)
        Me.strike.TabIndex = 533
        Me.strike.Text = "0"
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(316, 0)
        Me.LabelX21.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(80, 30)
        Me.LabelX21.TabIndex = 533
        Me.LabelX21.Text = "Strike Rate :"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'limittext
        '
        Me.limittext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.limittext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.limittext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.limittext.Location = New System.Drawing.Point(92, 0)
        Me.limittext.Margin = New System.Windows.Forms.Padding(0)
        Me.limittext.Name = "limittext"
        Me.limittext.Size = New System.Drawing.Size(80, 30)
        Me.limittext.TabIndex = 533
        Me.limittext.Text = "(2000 Limit)"
        '
        'placeprofitl
        '
        Me.placeprofitl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.placeprofitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.placeprofitl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.placeprofitl.Location = New System.Drawing.Point(710, 0)
        Me.placeprofitl.Margin = New System.Windows.Forms.Padding(0)
        Me.placeprofitl.Name = "placeprofitl"
        Me.placeprofitl.Size = New System.Drawing.Size(60, 30)
        Me.placeprofitl.TabIndex = 529
        Me.placeprofitl.Text = "0"
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.ForeColor = System.Drawing.Color.Black
        Me.LabelX26.Location = New System.Drawing.Point(600, 0)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(110, 30)
        Me.LabelX26.TabIndex = 527
        Me.LabelX26.Text = "£1 Place Profit :"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX24.ForeColor = System.Drawing.Color.Black
        Me.LabelX24.Location = New System.Drawing.Point(453, 0)
        Me.LabelX24.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(90, 30)
        Me.LabelX24.TabIndex = 527
        Me.LabelX24.Text = "£1 Win Profit :"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'winprofit
        '
        Me.winprofit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.winprofit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.winprofit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.winprofit.Location = New System.Drawing.Point(543, 0)
        Me.winprofit.Margin = New System.Windows.Forms.Padding(0)
        Me.winprofit.Name = "winprofit"
        Me.winprofit.Size = New System.Drawing.Size(55, 30)
        Me.winprofit.TabIndex = 527
        Me.winprofit.Text = "0"
        '
        'countback
        '
        Me.countback.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.countback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.countback.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countback.Location = New System.Drawing.Point(269, 0)
        Me.countback.Margin = New System.Windows.Forms.Padding(0)
        Me.countback.Name = "countback"
        Me.countback.Size = New System.Drawing.Size(45, 30)
        Me.countback.TabIndex = 1
        Me.countback.Text = "0"
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(177, 0)
        Me.LabelX14.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(92, 30)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "No. of Results:"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(0, 0)
        Me.LabelX15.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(92, 30)
        Me.LabelX15.TabIndex = 11
        Me.LabelX15.Text = "Query Results-"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(1, 196)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 1
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(993, 30)
        Me.PanelEx20.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(1, 196)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx20.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 2
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(1, 226)
        Me.PanelEx21.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(992, 1)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx21.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 3
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Back Mode"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 38)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1000, 312)
        Me.Panel5.TabIndex = 0
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 7
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 612.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel12, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.PanelEx16, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel4, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel6, 4, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(1000, 312)
        Me.TableLayoutPanel10.TabIndex = 832
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.PanelEx2)
        Me.Panel6.Controls.Add(Me.LabelX7)
        Me.Panel6.Controls.Add(Me.PanelEx14)
        Me.Panel6.Controls.Add(Me.PanelEx5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(264, 2)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(122, 308)
        Me.Panel6.TabIndex = 831
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.LabelX12)
        Me.PanelEx2.Controls.Add(Me.backswitch)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(4, 5)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(115, 60)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 684
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(9, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(101, 23)
        Me.LabelX12.TabIndex = 684
        Me.LabelX12.Text = "Back Test Mode"
        '
        'backswitch
        '
        Me.backswitch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.backswitch.Location = New System.Drawing.Point(24, 32)
        Me.backswitch.Name = "backswitch"
        Me.backswitch.Size = New System.Drawing.Size(66, 22)
        Me.backswitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.backswitch.TabIndex = 683
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(2, 0)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1000, 38)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 793
        Me.PanelEx1.Text = "PanelEx1"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "LANTAVANHelp.chm"
        '
        'hunter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1004, 723)
        Me.Controls.Add(Me.TableLayoutPanel9)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1020, 762)
        Me.Name = "hunter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selection Hunter - UK/IRE Horse Racing"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        CType(Me.resultsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.PanelEx23.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        CType(Me.comvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel25.ResumeLayout(False)
        CType(Me.userfavrank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userfavrank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel24.ResumeLayout(False)
        CType(Me.maxodds2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minodds2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minodds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxodds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.resultsgridback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
