Partial Class masterselections
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'PanelEx167
        '
        Me.PanelEx167.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx167.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx167.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx167.Name = "PanelEx167"
        Me.PanelEx167.Size = New System.Drawing.Size(1, 61)
        Me.PanelEx167.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx167.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx167.TabIndex = 1
        '
        'PanelEx168
        '
        Me.PanelEx168.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx168.Location = New System.Drawing.Point(346, 25)
        Me.PanelEx168.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx168.Name = "PanelEx168"
        Me.PanelEx168.Size = New System.Drawing.Size(1, 61)
        Me.PanelEx168.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx168.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx168.TabIndex = 2
        '
        'PanelEx169
        '
        Me.PanelEx169.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx169.Location = New System.Drawing.Point(1, 86)
        Me.PanelEx169.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx169.Name = "PanelEx169"
        Me.PanelEx169.Size = New System.Drawing.Size(345, 1)
        Me.PanelEx169.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx169.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx169.TabIndex = 3
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.ColumnCount = 3
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel90.Controls.Add(Me.Panel62, 1, 1)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx170, 0, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx171, 0, 1)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx172, 2, 1)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx173, 1, 2)
        Me.TableLayoutPanel90.Location = New System.Drawing.Point(5, 9)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        Me.TableLayoutPanel90.RowCount = 3
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel90.Size = New System.Drawing.Size(412, 110)
        Me.TableLayoutPanel90.TabIndex = 517
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.White
        Me.Panel62.Controls.Add(Me.TableLayoutPanel91)
        Me.Panel62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel62.Location = New System.Drawing.Point(1, 25)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(410, 84)
        Me.Panel62.TabIndex = 0
        '
        'TableLayoutPanel91
        '
        Me.TableLayoutPanel91.ColumnCount = 2
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel91.Controls.Add(Me.jsonmaxrunnerv, 1, 1)
        Me.TableLayoutPanel91.Controls.Add(Me.jsonminrunnerv, 1, 0)
        Me.TableLayoutPanel91.Controls.Add(Me.LabelX118, 0, 1)
        Me.TableLayoutPanel91.Controls.Add(Me.LabelX119, 0, 0)
        Me.TableLayoutPanel91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel91.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel91.Name = "TableLayoutPanel91"
        Me.TableLayoutPanel91.RowCount = 2
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel91.Size = New System.Drawing.Size(410, 84)
        Me.TableLayoutPanel91.TabIndex = 0
        '
        'jsonmaxrunnerv
        '
        Me.jsonmaxrunnerv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonmaxrunnerv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonmaxrunnerv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonmaxrunnerv.Location = New System.Drawing.Point(335, 49)
        Me.jsonmaxrunnerv.Margin = New System.Windows.Forms.Padding(10, 7, 10, 7)
        Me.jsonmaxrunnerv.MaxValue = 100
        Me.jsonmaxrunnerv.MinValue = 1
        Me.jsonmaxrunnerv.Name = "jsonmaxrunnerv"
        Me.jsonmaxrunnerv.ShowUpDown = True
        Me.jsonmaxrunnerv.Size = New System.Drawing.Size(65, 26)
        Me.jsonmaxrunnerv.TabIndex = 516
        Me.jsonmaxrunnerv.Value = 100
        '
        'jsonminrunnerv
        '
        Me.jsonminrunnerv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonminrunnerv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonminrunnerv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonminrunnerv.Location = New System.Drawing.Point(335, 7)
        Me.jsonminrunnerv.Margin = New System.Windows.Forms.Padding(10, 7, 10, 7)
        Me.jsonminrunnerv.MaxValue = 100
        Me.jsonminrunnerv.MinValue = 1
        Me.jsonminrunnerv.Name = "jsonminrunnerv"
        Me.jsonminrunnerv.ShowUpDown = True
        Me.jsonminrunnerv.Size = New System.Drawing.Size(65, 26)
        Me.jsonminrunnerv.TabIndex = 515
        Me.jsonminrunnerv.Value = 1
        '
        'LabelX118
        '
        Me.LabelX118.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX118.Location = New System.Drawing.Point(3, 45)
        Me.LabelX118.Name = "LabelX118"
        Me.LabelX118.Size = New System.Drawing.Size(319, 36)
        Me.LabelX118.TabIndex = 72
        Me.LabelX118.Text = "Number of Selections Must be Less Than or Equal To "
        Me.LabelX118.WordWrap = True
        '
        'LabelX119
        '
        Me.LabelX119.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX119.Location = New System.Drawing.Point(3, 3)
        Me.LabelX119.Name = "LabelX119"
        Me.LabelX119.Size = New System.Drawing.Size(319, 36)
        Me.LabelX119.TabIndex = 71
        Me.LabelX119.Text = "Number of Selections Must be Greater Than or Equal To "
        Me.LabelX119.WordWrap = True
        '
        'PanelEx170
        '
        Me.PanelEx170.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel90.SetColumnSpan(Me.PanelEx170, 3)
        Me.PanelEx170.Controls.Add(Me.LabelX120)
        Me.PanelEx170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx170.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx170.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx170.Name = "PanelEx170"
        Me.PanelEx170.Size = New System.Drawing.Size(412, 25)
        Me.PanelEx170.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx170.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx170.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx170.TabIndex = 0
        '
        'LabelX120
        '
        Me.LabelX120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX120.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX120.ForeColor = System.Drawing.Color.White
        Me.LabelX120.Location = New System.Drawing.Point(0, 0)
        Me.LabelX120.Name = "LabelX120"
        Me.LabelX120.PaddingLeft = 5
        Me.LabelX120.Size = New System.Drawing.Size(412, 25)
        Me.LabelX120.TabIndex = 0
        Me.LabelX120.Text = "No. Of Runners in the Market - (Non Runners NOT Included)"
        '
        'PanelEx171
        '
        Me.PanelEx171.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx171.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx171.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx171.Name = "PanelEx171"
        Me.PanelEx171.Size = New System.Drawing.Size(1, 84)
        Me.PanelEx171.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx171.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx171.TabIndex = 1
        '
        'PanelEx172
        '
        Me.PanelEx172.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx172.Location = New System.Drawing.Point(411, 25)
        Me.PanelEx172.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx172.Name = "PanelEx172"
        Me.PanelEx172.Size = New System.Drawing.Size(1, 84)
        Me.PanelEx172.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx172.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx172.TabIndex = 2
        '
        'PanelEx173
        '
        Me.PanelEx173.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx173.Location = New System.Drawing.Point(1, 109)
        Me.PanelEx173.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx173.Name = "PanelEx173"
        Me.PanelEx173.Size = New System.Drawing.Size(410, 1)
        Me.PanelEx173.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx173.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx173.TabIndex = 3
        '
        'SuperTabItem18
        '
        Me.SuperTabItem18.AttachedControl = Me.SuperTabControlPanel17
        Me.SuperTabItem18.FixedTabSize = New System.Drawing.Size(200, 0)
        Me.SuperTabItem18.GlobalItem = False
        Me.SuperTabItem18.Name = "SuperTabItem18"
        Me.SuperTabItem18.Symbol = ChrW(&HF0B0)
        Me.SuperTabItem18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem18.SymbolSize = 14.0!
        Me.SuperTabItem18.Text = "Selection Filters"
        '
        'PanelEx67
        '
        Me.PanelEx67.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel30.SetColumnSpan(Me.PanelEx67, 3)
        Me.PanelEx67.Controls.Add(Me.TableLayoutPanel34)
        Me.PanelEx67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx67.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx67.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx67.Name = "PanelEx67"
        Me.PanelEx67.Size = New System.Drawing.Size(786, 25)
        Me.PanelEx67.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx67.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx67.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx67.TabIndex = 0
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.ColumnCount = 1
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.LabelX51, 0, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(786, 25)
        Me.TableLayoutPanel34.TabIndex = 137
        '
        'LabelX51
        '
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.Location = New System.Drawing.Point(0, 0)
        Me.LabelX51.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.PaddingLeft = 5
        Me.LabelX51.Size = New System.Drawing.Size(786, 25)
        Me.LabelX51.TabIndex = 0
        Me.LabelX51.Text = "Online Tipsters"
        Me.LabelX51.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx68
        '
        Me.PanelEx68.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx68.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx68.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx68.Name = "PanelEx68"
        Me.PanelEx68.Size = New System.Drawing.Size(1, 541)
        Me.PanelEx68.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx68.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx68.TabIndex = 1
        '
        'PanelEx69
        '
        Me.PanelEx69.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx69.Location = New System.Drawing.Point(785, 25)
        Me.PanelEx69.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx69.Name = "PanelEx69"
        Me.PanelEx69.Size = New System.Drawing.Size(1, 541)
        Me.PanelEx69.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx69.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx69.TabIndex = 2
        '
        'PanelEx70
        '
        Me.PanelEx70.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx70.Location = New System.Drawing.Point(1, 566)
        Me.PanelEx70.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx70.Name = "PanelEx70"
        Me.PanelEx70.Size = New System.Drawing.Size(784, 1)
        Me.PanelEx70.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx70.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx70.TabIndex = 3
        '
        'PanelEx59
        '
        Me.PanelEx59.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx59.Controls.Add(Me.jsondyn1)
        Me.PanelEx59.Location = New System.Drawing.Point(8, 530)
        Me.PanelEx59.Name = "PanelEx59"
        Me.PanelEx59.Size = New System.Drawing.Size(176, 83)
        Me.PanelEx59.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx59.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx59.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx59.TabIndex = 525
        '
        'jsondyn1
        '
        Me.jsondyn1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsondyn1.Checked = True
        Me.jsondyn1.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.jsondyn1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.jsondyn1.CheckValue = "Y"
        Me.jsondyn1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsondyn1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsondyn1.Location = New System.Drawing.Point(0, 0)
        Me.jsondyn1.Name = "jsondyn1"
        Me.jsondyn1.Size = New System.Drawing.Size(176, 83)
        Me.jsondyn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.jsondyn1.TabIndex = 523
        Me.jsondyn1.Text = "Dynamic List - When checked the selection list is cleared at the start of each refresh"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(190, 4)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(786, 40)
        Me.LabelX11.TabIndex = 513
        Me.LabelX11.Text = "These are the selections supplied by the online tipster or service chosen below."
        Me.LabelX11.WordWrap = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.PanelEx9, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.PanelEx10, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.PanelEx11, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.PanelEx30, 0, 2)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(8, 46)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(176, 476)
        Me.TableLayoutPanel5.TabIndex = 512
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.SetColumnSpan(Me.PanelEx30, 3)
        Me.PanelEx30.Controls.Add(Me.TableLayoutPanel104)
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(0, 451)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(176, 25)
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.TabIndex = 550
        '
        'TableLayoutPanel104
        '
        Me.TableLayoutPanel104.ColumnCount = 2
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel104.Controls.Add(Me.LabelX129, 0, 0)
        Me.TableLayoutPanel104.Controls.Add(Me.userxmlselections, 1, 0)
        Me.TableLayoutPanel104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel104.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel104.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel104.Name = "TableLayoutPanel104"
        Me.TableLayoutPanel104.RowCount = 1
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel104.Size = New System.Drawing.Size(176, 25)
        Me.TableLayoutPanel104.TabIndex = 11
        '
        'LabelX129
        '
        Me.LabelX129.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX129.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX129.ForeColor = System.Drawing.Color.Black
        Me.LabelX129.Location = New System.Drawing.Point(0, 0)
        Me.LabelX129.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX129.Name = "LabelX129"
        Me.LabelX129.PaddingLeft = 3
        Me.LabelX129.Size = New System.Drawing.Size(116, 25)
        Me.LabelX129.TabIndex = 8
        Me.LabelX129.Text = "Total Selections :"
        '
        'userxmlselections
        '
        Me.userxmlselections.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userxmlselections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userxmlselections.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userxmlselections.ForeColor = System.Drawing.Color.Black
        Me.userxmlselections.Location = New System.Drawing.Point(116, 0)
        Me.userxmlselections.Margin = New System.Windows.Forms.Padding(0)
        Me.userxmlselections.Name = "userxmlselections"
        Me.userxmlselections.Size = New System.Drawing.Size(60, 25)
        Me.userxmlselections.TabIndex = 9
        Me.userxmlselections.Text = "0"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.xmlbox)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 25)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(174, 426)
        Me.Panel3.TabIndex = 0
        '
        'xmlbox
        '
        Me.xmlbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xmlbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xmlbox.FormattingEnabled = True
        Me.xmlbox.ItemHeight = 16
        Me.xmlbox.Location = New System.Drawing.Point(0, 0)
        Me.xmlbox.Name = "xmlbox"
        Me.xmlbox.Size = New System.Drawing.Size(174, 426)
        Me.xmlbox.TabIndex = 10
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.SetColumnSpan(Me.PanelEx9, 3)
        Me.PanelEx9.Controls.Add(Me.TableLayoutPanel6)
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(176, 25)
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.TabIndex = 0
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX6, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(176, 25)
        Me.TableLayoutPanel6.TabIndex = 137
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(0, 0)
        Me.LabelX6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.PaddingLeft = 5
        Me.LabelX6.Size = New System.Drawing.Size(176, 25)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "Tipster Selections"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(1, 426)
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.TabIndex = 1
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(175, 25)
        Me.PanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(1, 426)
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.TabIndex = 2
        '
        'SuperTabItem9
        '
        Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel8
        Me.SuperTabItem9.FixedTabSize = New System.Drawing.Size(115, 0)
        Me.SuperTabItem9.GlobalItem = False
        Me.SuperTabItem9.Name = "SuperTabItem9"
        Me.SuperTabItem9.Symbol = "59524"
        Me.SuperTabItem9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem9.SymbolSize = 15.0!
        Me.SuperTabItem9.Text = "Tipsters"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.Panel10)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(982, 626)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.LabelX1)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel10.Controls.Add(Me.PanelEx6)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel35)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel37)
        Me.Panel10.Controls.Add(Me.userdetectcheck)
        Me.Panel10.Controls.Add(Me.PanelEx1)
        Me.Panel10.Controls.Add(Me.LabelX45)
        Me.Panel10.Controls.Add(Me.clearselu)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(982, 626)
        Me.Panel10.TabIndex = 0
        '
        'clearselu
        '
        Me.clearselu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.clearselu.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.clearselu.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearselu.Location = New System.Drawing.Point(388, 480)
        Me.clearselu.Name = "clearselu"
        Me.clearselu.Size = New System.Drawing.Size(562, 39)
        Me.clearselu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.clearselu.TabIndex = 616
        Me.clearselu.Text = "Clear Selection List at the Start of Each Betting Day"
        '
        'userdetectcheck
        '
        Me.userdetectcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userdetectcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.userdetectcheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userdetectcheck.Location = New System.Drawing.Point(388, 349)
        Me.userdetectcheck.Name = "userdetectcheck"
        Me.userdetectcheck.Size = New System.Drawing.Size(240, 39)
        Me.userdetectcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.userdetectcheck.TabIndex = 578
        Me.userdetectcheck.Text = "Detect and Remove Apostophes "
        '
        'LabelX45
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(388, 405)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(562, 60)
        Me.LabelX45.TabIndex = 579
        Me.LabelX45.Text = "Pasted text gives one selection per line or cell. Only the text before the first comma is used."
        Me.LabelX45.WordWrap = True
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.ColumnCount = 3
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.Panel29, 1, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.PanelEx73, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.PanelEx74, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.PanelEx75, 2, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.PanelEx76, 1, 2)
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(388, 196)
        Me.TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 3
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(563, 129)
        Me.TableLayoutPanel37.TabIndex = 193
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Controls.Add(Me.TableLayoutPanel29)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(1, 25)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(561, 103)
        Me.Panel29.TabIndex = 0
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.PanelEx72, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel31, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 1
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(561, 103)
        Me.TableLayoutPanel29.TabIndex = 0
        '
        'PanelEx72
        '
        Me.PanelEx72.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx72.Controls.Add(Me.ButtonX15)
        Me.PanelEx72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx72.Location = New System.Drawing.Point(379, 29)
        Me.PanelEx72.Margin = New System.Windows.Forms.Padding(8, 29, 8, 29)
        Me.PanelEx72.Name = "PanelEx72"
        Me.PanelEx72.Size = New System.Drawing.Size(174, 45)
        Me.PanelEx72.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx72.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx72.TabIndex = 1
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(174, 45)
        Me.ButtonX15.Symbol = ChrW(&HF055)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.TabIndex = 170
        Me.ButtonX15.Text = "Add Unnamed Favourite"
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 2
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX53, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.quadraces, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX52, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.quadfav, 1, 1)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(10, 18, 0, 18)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(361, 67)
        Me.TableLayoutPanel31.TabIndex = 0
        '
        'quadraces
        '
        Me.quadraces.DisplayMember = "Text"
        Me.quadraces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.quadraces.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.quadraces.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quadraces.FormattingEnabled = True
        Me.quadraces.ItemHeight = 20
        Me.quadraces.Location = New System.Drawing.Point(126, 2)
        Me.quadraces.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.quadraces.Name = "quadraces"
        Me.quadraces.Size = New System.Drawing.Size(234, 26)
        Me.quadraces.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.quadraces.TabIndex = 120
        '
        'LabelX52
        '
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX52.Location = New System.Drawing.Point(3, 36)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(119, 28)
        Me.LabelX52.TabIndex = 123
        Me.LabelX52.Text = "Favourite Rank :"
        '
        'quadfav
        '
        Me.quadfav.DisplayMember = "Text"
        Me.quadfav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.quadfav.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.quadfav.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quadfav.FormattingEnabled = True
        Me.quadfav.ItemHeight = 20
        Me.quadfav.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10})
        Me.quadfav.Location = New System.Drawing.Point(126, 35)
    End Sub

End Class
