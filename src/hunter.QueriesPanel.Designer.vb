Partial Class hunter
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart3()
    TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 1)
    TableLayoutPanel2.Controls.Add(Me.PanelEx7, 0, 0)
    TableLayoutPanel2.Controls.Add(Me.PanelEx8, 0, 1)
    TableLayoutPanel2.Controls.Add(Me.PanelEx9, 2, 1)
    TableLayoutPanel2.Controls.Add(Me.PanelEx10, 1, 2)
    TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
    TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
    TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
    TableLayoutPanel2.Name = "TableLayoutPanel2"
    TableLayoutPanel2.RowCount = 3
    TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
    TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    TableLayoutPanel2.Size = New System.Drawing.Size(994, 300)
    TableLayoutPanel2.TabIndex = 656
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.Controls.Add(Me.resultsgrid)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Panel1.Location = New System.Drawing.Point(1, 30)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(992, 269)
    Me.Panel1.TabIndex = 0
    '
    'PanelEx7
    '
    Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    TableLayoutPanel2.SetColumnSpan(Me.PanelEx7, 3)
    Me.PanelEx7.Controls.Add(Me.TableLayoutPanel3)
    Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx7.Location = New System.Drawing.Point(0, 0)
    Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx7.Name = "PanelEx7"
    Me.PanelEx7.Size = New System.Drawing.Size(994, 30)
    Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
    Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx7.Style.GradientAngle = 90
    Me.PanelEx7.TabIndex = 0
    '
    'TableLayoutPanel3
    '
    Me.TableLayoutPanel3.ColumnCount = 1
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 0)
    Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
    Me.TableLayoutPanel3.RowCount = 1
    Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel3.Size = New System.Drawing.Size(994, 30)
    Me.TableLayoutPanel3.TabIndex = 137
    '
    'TableLayoutPanel6
    '
    Me.TableLayoutPanel6.ColumnCount = 9
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
    Me.TableLayoutPanel6.Controls.Add(Me.PanelEx23, 1, 0)
    Me.TableLayoutPanel6.Controls.Add(Me.count, 8, 0)
    Me.TableLayoutPanel6.Controls.Add(Me.LabelX9, 7, 0)
    Me.TableLayoutPanel6.Controls.Add(Me.PanelEx22, 0, 0)
    Me.TableLayoutPanel6.Controls.Add(Me.LabelX11, 4, 0)
    Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
    Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
    Me.TableLayoutPanel6.RowCount = 1
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel6.Size = New System.Drawing.Size(994, 30)
    Me.TableLayoutPanel6.TabIndex = 0
    '
    'PanelEx23
    '
    Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx23.Controls.Add(Me.ButtonX12)
    Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx23.Location = New System.Drawing.Point(107, 2)
    Me.PanelEx23.Margin = New System.Windows.Forms.Padding(2)
    Me.PanelEx23.Name = "PanelEx23"
    Me.PanelEx23.Padding = New System.Windows.Forms.Padding(1)
    Me.PanelEx23.Size = New System.Drawing.Size(101, 26)
    Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx23.Style.BackColor1.Color = System.Drawing.Color.White
    Me.PanelEx23.Style.BackColor2.Color = System.Drawing.Color.White
    Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx23.Style.GradientAngle = 90
    Me.PanelEx23.TabIndex = 10
    '
    'ButtonX12
    '
    Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX12.BackColor = System.Drawing.Color.White
    Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX12.Location = New System.Drawing.Point(1, 1)
    Me.ButtonX12.Margin = New System.Windows.Forms.Padding(0)
    Me.ButtonX12.Name = "ButtonX12"
    Me.ButtonX12.Size = New System.Drawing.Size(99, 24)
    Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX12.Symbol = ChrW(&HF096)
    Me.ButtonX12.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX12.SymbolSize = 14.0!
    Me.ButtonX12.TabIndex = 13
    Me.ButtonX12.Text = "UnCheck All"
    '
    'count
    '
    Me.count.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.count.Dock = System.Windows.Forms.DockStyle.Fill
    Me.count.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.count.Location = New System.Drawing.Point(933, 3)
    Me.count.Name = "count"
    Me.count.Size = New System.Drawing.Size(58, 24)
    Me.count.TabIndex = 1
    Me.count.Text = "0"
    '
    'LabelX9
    '
    Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LabelX9.ForeColor = System.Drawing.Color.Black
    Me.LabelX9.Location = New System.Drawing.Point(803, 3)
    Me.LabelX9.Name = "LabelX9"
    Me.LabelX9.Size = New System.Drawing.Size(124, 24)
    Me.LabelX9.TabIndex = 0
    Me.LabelX9.Text = "Number of Results:"
    '
    'PanelEx22
    '
    Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx22.Controls.Add(Me.ButtonX8)
    Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx22.Location = New System.Drawing.Point(2, 2)
    Me.PanelEx22.Margin = New System.Windows.Forms.Padding(2)
    Me.PanelEx22.Name = "PanelEx22"
    Me.PanelEx22.Padding = New System.Windows.Forms.Padding(1)
    Me.PanelEx22.Size = New System.Drawing.Size(101, 26)
    Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.White
    Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.White
    Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx22.Style.GradientAngle = 90
    Me.PanelEx22.TabIndex = 6
    '
    'ButtonX8
    '
    Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX8.BackColor = System.Drawing.Color.White
    Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX8.Location = New System.Drawing.Point(1, 1)
    Me.ButtonX8.Margin = New System.Windows.Forms.Padding(0)
    Me.ButtonX8.Name = "ButtonX8"
    Me.ButtonX8.Size = New System.Drawing.Size(99, 24)
    Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX8.Symbol = ChrW(&HF046)
    Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX8.SymbolSize = 14.0!
    Me.ButtonX8.TabIndex = 12
    Me.ButtonX8.Text = "Check All"
    '
    'LabelX11
    '
    Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LabelX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX11.Location = New System.Drawing.Point(460, 0)
    Me.LabelX11.Margin = New System.Windows.Forms.Padding(0)
    Me.LabelX11.Name = "LabelX11"
    Me.LabelX11.Size = New System.Drawing.Size(100, 30)
    Me.LabelX11.TabIndex = 11
    Me.LabelX11.Text = "Query Results"
    '
    'PanelEx8
    '
    Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx8.Location = New System.Drawing.Point(0, 30)
    Me.PanelEx8.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx8.Name = "PanelEx8"
    Me.PanelEx8.Size = New System.Drawing.Size(1, 269)
    Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx8.Style.GradientAngle = 90
    Me.PanelEx8.TabIndex = 1
    '
    'PanelEx9
    '
    Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx9.Location = New System.Drawing.Point(993, 30)
    Me.PanelEx9.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx9.Name = "PanelEx9"
    Me.PanelEx9.Size = New System.Drawing.Size(1, 269)
    Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx9.Style.GradientAngle = 90
    Me.PanelEx9.TabIndex = 2
    '
    'PanelEx10
    '
    Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx10.Location = New System.Drawing.Point(1, 299)
    Me.PanelEx10.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx10.Name = "PanelEx10"
    Me.PanelEx10.Size = New System.Drawing.Size(992, 1)
    Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx10.Style.GradientAngle = 90
    Me.PanelEx10.TabIndex = 3
    '
    'LabelX7
    '
    Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.LabelX7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.LabelX7.Location = New System.Drawing.Point(0, 278)
    Me.LabelX7.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
    Me.LabelX7.Name = "LabelX7"
    Me.LabelX7.PaddingBottom = 5
    Me.LabelX7.Size = New System.Drawing.Size(122, 30)
    Me.LabelX7.TabIndex = 0
    Me.LabelX7.Text = "Data Courtesy of Racecardguru.com"
    Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Center
    Me.LabelX7.WordWrap = True
    '
    'TableLayoutPanel4
    '
    Me.TableLayoutPanel4.ColumnCount = 3
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    Me.TableLayoutPanel4.Controls.Add(Me.Panel2, 1, 1)
    Me.TableLayoutPanel4.Controls.Add(Me.PanelEx4, 0, 0)
    Me.TableLayoutPanel4.Controls.Add(Me.PanelEx11, 0, 1)
    Me.TableLayoutPanel4.Controls.Add(Me.PanelEx12, 2, 1)
    Me.TableLayoutPanel4.Controls.Add(Me.PanelEx13, 1, 2)
    Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel4.Location = New System.Drawing.Point(124, 2)
    Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
    Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
    Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(1)
    Me.TableLayoutPanel4.RowCount = 3
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel4.Size = New System.Drawing.Size(140, 308)
    Me.TableLayoutPanel4.TabIndex = 672
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.White
    Me.Panel2.Controls.Add(Me.TableLayoutPanel14)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel2.Location = New System.Drawing.Point(2, 26)
    Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(136, 280)
    Me.Panel2.TabIndex = 0
    '
    'TableLayoutPanel14
    '
    Me.TableLayoutPanel14.ColumnCount = 1
    Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel14.Controls.Add(Me.ListBox2, 0, 0)
    Me.TableLayoutPanel14.Controls.Add(Me.ButtonX10, 0, 1)
    Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
    Me.TableLayoutPanel14.RowCount = 4
    Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
    Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
    Me.TableLayoutPanel14.Size = New System.Drawing.Size(136, 280)
    Me.TableLayoutPanel14.TabIndex = 0
    '
    'ListBox2
    '
    Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ListBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ListBox2.FormattingEnabled = True
    Me.ListBox2.ItemHeight = 17
    Me.ListBox2.Location = New System.Drawing.Point(3, 3)
    Me.ListBox2.Name = "ListBox2"
    Me.ListBox2.Size = New System.Drawing.Size(130, 230)
    Me.ListBox2.TabIndex = 6
    '
    'ButtonX10
    '
    Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX10.BackColor = System.Drawing.Color.White
    Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonX10.Location = New System.Drawing.Point(3, 239)
    Me.ButtonX10.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
    Me.ButtonX10.Name = "ButtonX10"
    Me.ButtonX10.Size = New System.Drawing.Size(130, 37)
    Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX10.Symbol = ChrW(&HF04B)
    Me.ButtonX10.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX10.SymbolSize = 15.0!
    Me.ButtonX10.TabIndex = 9
    Me.ButtonX10.Text = "Run Selected Query"
    '
    'PanelEx4
    '
    Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    TableLayoutPanel4.SetColumnSpan(Me.PanelEx4, 3)
    Me.PanelEx4.Controls.Add(Me.TableLayoutPanel5)
    Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx4.Location = New System.Drawing.Point(1, 1)
    Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx4.Name = "PanelEx4"
    Me.PanelEx4.Size = New System.Drawing.Size(138, 25)
    Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
    Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx4.Style.GradientAngle = 90
    Me.PanelEx4.TabIndex = 0
    '
    'TableLayoutPanel5
    '
    Me.TableLayoutPanel5.ColumnCount = 1
    Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel5.Controls.Add(Me.LabelX8, 0, 0)
    Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
    Me.TableLayoutPanel5.RowCount = 1
    Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel5.Size = New System.Drawing.Size(138, 25)
    Me.TableLayoutPanel5.TabIndex = 137
    '
    'LabelX8
    '
    Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LabelX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX8.Location = New System.Drawing.Point(0, 0)
    Me.LabelX8.Margin = New System.Windows.Forms.Padding(0)
    Me.LabelX8.Name = "LabelX8"
    Me.LabelX8.PaddingLeft = 5
    Me.LabelX8.Size = New System.Drawing.Size(138, 25)
    Me.LabelX8.TabIndex = 0
    Me.LabelX8.Text = "Queries"
    Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Center
    '
    'PanelEx11
    '
    Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx11.Location = New System.Drawing.Point(1, 26)
    Me.PanelEx11.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx11.Name = "PanelEx11"
    Me.PanelEx11.Size = New System.Drawing.Size(1, 280)
    Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx11.Style.GradientAngle = 90
    Me.PanelEx11.TabIndex = 1
    '
    'PanelEx12
    '
    Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx12.Location = New System.Drawing.Point(138, 26)
    Me.PanelEx12.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx12.Name = "PanelEx12"
    Me.PanelEx12.Size = New System.Drawing.Size(1, 280)
    Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx12.Style.GradientAngle = 90
    Me.PanelEx12.TabIndex = 2
    '
    'PanelEx13
    '
    Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx13.Location = New System.Drawing.Point(2, 306)
    Me.PanelEx13.Margin = New System.Windows.Forms.Padding(0)
    Me.PanelEx13.Name = "PanelEx13"
    Me.PanelEx13.Size = New System.Drawing.Size(136, 1)
    Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx13.Style.GradientAngle = 90
    Me.PanelEx13.TabIndex = 3
    '
    'PanelEx16
    '
    Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx16.Controls.Add(Me.TableLayoutPanel1)
    Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx16.Location = New System.Drawing.Point(387, 3)
    Me.PanelEx16.Margin = New System.Windows.Forms.Padding(1)
    Me.PanelEx16.Name = "PanelEx16"
    Me.PanelEx16.Padding = New System.Windows.Forms.Padding(1)
    Me.PanelEx16.Size = New System.Drawing.Size(610, 306)
    Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
    Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
    Me.PanelEx16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx16.Style.GradientAngle = 90
    Me.PanelEx16.TabIndex = 758
    Me.PanelEx16.Text = "PanelEx16"
    '
    'TableLayoutPanel7
    '
    Me.TableLayoutPanel7.ColumnCount = 1
    Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel7.Controls.Add(Me.Panel3, 0, 0)
    Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 303)
    Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
    Me.TableLayoutPanel7.RowCount = 1
    Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel7.Size = New System.Drawing.Size(968, 39)
    Me.TableLayoutPanel7.TabIndex = 792
    '
    'Panel3
    '
    Me.Panel3.Controls.Add(Me.TableLayoutPanel8)
    Me.Panel3.Controls.Add(Me.PanelEx26)
    Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel3.Location = New System.Drawing.Point(0, 0)
    Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Padding = New System.Windows.Forms.Padding(2)
    Me.Panel3.Size = New System.Drawing.Size(968, 40)
    Me.Panel3.TabIndex = 657
    '
    'TableLayoutPanel8
    '
    Me.TableLayoutPanel8.ColumnCount = 9
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
    Me.TableLayoutPanel8.Controls.Add(Me.u8, 8, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u7, 7, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u6, 6, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u5, 5, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u4, 4, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u3, 3, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u2, 2, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.u1, 1, 0)
    Me.TableLayoutPanel8.Controls.Add(Me.LabelX10, 0, 0)
    Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Left
    Me.TableLayoutPanel8.Location = New System.Drawing.Point(2, 2)
    Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
    Me.TableLayoutPanel8.RowCount = 1
    Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel8.Size = New System.Drawing.Size(505, 36)
    Me.TableLayoutPanel8.TabIndex = 682
    '
    'u8
    '
    Me.u8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u8.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u8.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u8.Location = New System.Drawing.Point(453, 3)
    Me.u8.Name = "u8"
    Me.u8.Size = New System.Drawing.Size(49, 30)
    Me.u8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u8.TabIndex = 21
    Me.u8.Text = "8"
    '
    'u7
    '
    Me.u7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u7.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u7.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u7.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u7.Location = New System.Drawing.Point(403, 3)
    Me.u7.Name = "u7"
    Me.u7.Size = New System.Drawing.Size(44, 30)
    Me.u7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u7.TabIndex = 20
    Me.u7.Text = "7"
    '
    'u6
    '
    Me.u6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u6.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u6.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u6.Location = New System.Drawing.Point(353, 3)
    Me.u6.Name = "u6"
    Me.u6.Size = New System.Drawing.Size(44, 30)
    Me.u6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u6.TabIndex = 19
    Me.u6.Text = "6"
    '
    'u5
    '
    Me.u5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u5.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u5.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u5.Location = New System.Drawing.Point(303, 3)
    Me.u5.Name = "u5"
    Me.u5.Size = New System.Drawing.Size(44, 30)
    Me.u5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u5.TabIndex = 18
    Me.u5.Text = "5"
    '
    'u4
    '
    Me.u4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u4.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u4.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u4.Location = New System.Drawing.Point(253, 3)
    Me.u4.Name = "u4"
    Me.u4.Size = New System.Drawing.Size(44, 30)
    Me.u4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u4.TabIndex = 17
    Me.u4.Text = "4"
    '
    'u3
    '
    Me.u3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u3.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u3.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u3.Location = New System.Drawing.Point(203, 3)
    Me.u3.Name = "u3"
    Me.u3.Size = New System.Drawing.Size(44, 30)
    Me.u3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u3.TabIndex = 16
    Me.u3.Text = "3"
    '
    'u2
    '
    Me.u2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u2.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u2.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u2.Location = New System.Drawing.Point(153, 3)
    Me.u2.Name = "u2"
    Me.u2.Size = New System.Drawing.Size(44, 30)
    Me.u2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u2.TabIndex = 15
    Me.u2.Text = "2"
    '
    'u1
    '
    Me.u1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.u1.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
    Me.u1.CheckSignSize = New System.Drawing.Size(20, 20)
    Me.u1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.u1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.u1.Location = New System.Drawing.Point(103, 3)
    Me.u1.Name = "u1"
    Me.u1.Size = New System.Drawing.Size(44, 30)
    Me.u1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.u1.TabIndex = 14
    Me.u1.Text = "1"
    '
    'LabelX10
    '
    Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LabelX10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX10.Location = New System.Drawing.Point(0, 0)
    Me.LabelX10.Margin = New System.Windows.Forms.Padding(0)
    Me.LabelX10.Name = "LabelX10"
    Me.LabelX10.Size = New System.Drawing.Size(100, 36)
    Me.LabelX10.TabIndex = 682
    Me.LabelX10.Text = "Add to Systems:"
    '
    'PanelEx26
    '
    Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx26.Controls.Add(Me.ButtonX13)
    Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Right
    Me.PanelEx26.Location = New System.Drawing.Point(551, 2)
    Me.PanelEx26.Name = "PanelEx26"
    Me.PanelEx26.Padding = New System.Windows.Forms.Padding(1)
    Me.PanelEx26.Size = New System.Drawing.Size(415, 36)
    Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx26.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx26.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx26.Style.GradientAngle = 90
    Me.PanelEx26.TabIndex = 680
    Me.PanelEx26.Text = "PanelEx26"
    '
    'ButtonX13
    '
    Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX13.BackColor = System.Drawing.Color.White
    Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonX13.Location = New System.Drawing.Point(1, 1)
    Me.ButtonX13.Name = "ButtonX13"
    Me.ButtonX13.Size = New System.Drawing.Size(413, 34)
    Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX13.Symbol = ChrW(&HF00C)
    Me.ButtonX13.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX13.SymbolSize = 15.0!
    Me.ButtonX13.TabIndex = 22
    Me.ButtonX13.Text = "Add Checked Rows to 'Selections With User Conditions'"
    '
    'TableLayoutPanel19
    '
    Me.TableLayoutPanel19.ColumnCount = 10
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX6, 6, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX5, 8, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX22, 1, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX21, 0, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX1, 4, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.ButtonX3, 2, 0)
    Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
    Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
    Me.TableLayoutPanel19.RowCount = 1
    Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel19.Size = New System.Drawing.Size(1000, 38)
    Me.TableLayoutPanel19.TabIndex = 0
    '
    'ButtonX6
    '
    Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonX6.Location = New System.Drawing.Point(678, 3)
    Me.ButtonX6.Name = "ButtonX6"
    Me.ButtonX6.Size = New System.Drawing.Size(164, 32)
    Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX6.Symbol = ChrW(&HF014)
    Me.ButtonX6.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX6.SymbolSize = 16.0!
    Me.ButtonX6.TabIndex = 517
    Me.ButtonX6.Text = "Reset Settings Below"
    '
    'ButtonX5
    '
    Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX5.AutoExpandOnClick = True
    Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX5.Location = New System.Drawing.Point(878, 3)
    Me.ButtonX5.Name = "ButtonX5"
    Me.ButtonX5.Size = New System.Drawing.Size(114, 32)
    Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem16, Me.ButtonItem9, Me.ButtonItem10, Me.ButtonItem11})
    Me.ButtonX5.Symbol = "59645"
    Me.ButtonX5.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
    Me.ButtonX5.SymbolSize = 16.0!
    Me.ButtonX5.TabIndex = 829
    Me.ButtonX5.Text = "Selection Hunter Help"
    '
    'ButtonItem7
    '
    Me.ButtonItem7.GlobalItem = False
    Me.ButtonItem7.Name = "ButtonItem7"
    Me.ButtonItem7.Symbol = "59645"
    Me.ButtonItem7.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
    Me.ButtonItem7.SymbolSize = 14.0!
    Me.ButtonItem7.Text = "Criteria/Value Glossary"
    '
    'ButtonItem16
    '
    Me.ButtonItem16.BeginGroup = True
    Me.ButtonItem16.GlobalItem = False
    Me.ButtonItem16.Name = "ButtonItem16"
    Me.ButtonItem16.Symbol = "58048"
    Me.ButtonItem16.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem16.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
    Me.ButtonItem16.SymbolSize = 14.0!
    Me.ButtonItem16.Text = "Online Preset Database"
    '
    'ButtonItem9
    '
    Me.ButtonItem9.BeginGroup = True
    Me.ButtonItem9.GlobalItem = False
    Me.ButtonItem9.Name = "ButtonItem9"
    Me.ButtonItem9.Symbol = "59598"
    Me.ButtonItem9.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
    Me.ButtonItem9.SymbolSize = 14.0!
    Me.ButtonItem9.Text = "Search String Generator"
    '
    'ButtonItem10
    '
    Me.ButtonItem10.GlobalItem = False
    Me.ButtonItem10.Name = "ButtonItem10"
    Me.ButtonItem10.Symbol = ChrW(&HF0E7)
    Me.ButtonItem10.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem10.SymbolSize = 14.0!
    Me.ButtonItem10.Text = "Hot List Generator (Trainers/Jockeys)"
    '
    'ButtonItem11
    '
    Me.ButtonItem11.GlobalItem = False
    Me.ButtonItem11.Name = "ButtonItem11"
    Me.ButtonItem11.Symbol = ChrW(&HF022)
    Me.ButtonItem11.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem11.SymbolSize = 14.0!
    Me.ButtonItem11.Text = "UK/IRE Horse Race Cards"
    '
    'ButtonX22
    '
    Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX22.AutoExpandOnClick = True
    Me.ButtonX22.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX22.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonX22.Location = New System.Drawing.Point(123, 3)
    Me.ButtonX22.Name = "ButtonX22"
    Me.ButtonX22.Size = New System.Drawing.Size(114, 32)
    Me.ButtonX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX22.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItem5, Me.ButtonItem4, Me.ButtonItem15})
    Me.ButtonX22.Symbol = ChrW(&HF013)
    Me.ButtonX22.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonX22.SymbolSize = 16.0!
    Me.ButtonX22.TabIndex = 828
    Me.ButtonX22.Text = "Query Admin"
    '
    'ButtonItem3
    '
    Me.ButtonItem3.GlobalItem = False
    Me.ButtonItem3.Name = "ButtonItem3"
    Me.ButtonItem3.Symbol = ChrW(&HF07C)
    Me.ButtonItem3.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem3.SymbolSize = 14.0!
    Me.ButtonItem3.Text = "Add New Query"
    '
    'ButtonItem5
    '
    Me.ButtonItem5.GlobalItem = False
    Me.ButtonItem5.Name = "ButtonItem5"
    Me.ButtonItem5.Symbol = ChrW(&HF040)
    Me.ButtonItem5.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem5.SymbolSize = 14.0!
    Me.ButtonItem5.Text = "Rename Selected Query"
    '
    'ButtonItem4
    '
    Me.ButtonItem4.GlobalItem = False
    Me.ButtonItem4.Name = "ButtonItem4"
    Me.ButtonItem4.Symbol = ChrW(&HF014)
    Me.ButtonItem4.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem4.SymbolSize = 14.0!
    Me.ButtonItem4.Text = "Delete Selected Query"
    '
    'ButtonItem15
    '
    Me.ButtonItem15.Name = "ButtonItem15"
    Me.ButtonItem15.Symbol = ChrW(&HF0C5)
    Me.ButtonItem15.SymbolColor = System.Drawing.Color.SteelBlue
    Me.ButtonItem15.SymbolSize = 14.0!
    Me.ButtonItem15.Text = "Copy Selected Query"
    '
    'ButtonX21
    '
    Me.ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
  End Sub
End Class
