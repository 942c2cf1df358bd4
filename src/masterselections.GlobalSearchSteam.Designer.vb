Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TableLayoutPanel107
        '
        Me.TableLayoutPanel107.TabIndex = 523
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.White
        Me.Panel66.Controls.Add(Me.TableLayoutPanel108)
        Me.Panel66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel66.Location = New System.Drawing.Point(1, 25)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(415, 58)
        Me.Panel66.TabIndex = 0
        '
        'TableLayoutPanel108
        '
        Me.TableLayoutPanel108.ColumnCount = 2
        Me.TableLayoutPanel108.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel108.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel108.Controls.Add(Me.autocheck3, 1, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.autocheck2, 0, 1)
        Me.TableLayoutPanel108.Controls.Add(Me.autocheck1, 0, 0)
        Me.TableLayoutPanel108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel108.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel108.Name = "TableLayoutPanel108"
        Me.TableLayoutPanel108.RowCount = 2
        Me.TableLayoutPanel108.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel108.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel108.Size = New System.Drawing.Size(415, 58)
        Me.TableLayoutPanel108.TabIndex = 3
        '
        'autocheck3
        '
        Me.autocheck3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autocheck3.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autocheck3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autocheck3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autocheck3.Location = New System.Drawing.Point(210, 3)
        Me.autocheck3.Name = "autocheck3"
        Me.autocheck3.Size = New System.Drawing.Size(202, 23)
        Me.autocheck3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autocheck3.TabIndex = 2
        Me.autocheck3.Text = "Online Tipsters"
        '
        'autocheck2
        '
        Me.autocheck2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autocheck2.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autocheck2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autocheck2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autocheck2.Location = New System.Drawing.Point(3, 32)
        Me.autocheck2.Name = "autocheck2"
        Me.autocheck2.Size = New System.Drawing.Size(201, 23)
        Me.autocheck2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autocheck2.TabIndex = 1
        Me.autocheck2.Text = "User Input WITH Conditions"
        '
        'autocheck1
        '
        Me.autocheck1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autocheck1.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autocheck1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autocheck1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autocheck1.Location = New System.Drawing.Point(3, 3)
        Me.autocheck1.Name = "autocheck1"
        Me.autocheck1.Size = New System.Drawing.Size(201, 23)
        Me.autocheck1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autocheck1.TabIndex = 0
        Me.autocheck1.Text = "User Input "
        '
        'PanelEx191
        '
        Me.PanelEx191.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx191.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel107.SetColumnSpan(Me.PanelEx191, 3)
        Me.PanelEx191.Controls.Add(Me.LabelX136)
        Me.PanelEx191.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx191.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx191.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx191.Name = "PanelEx191"
        Me.PanelEx191.Size = New System.Drawing.Size(417, 25)
        Me.PanelEx191.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx191.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx191.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx191.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx191.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx191.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx191.Style.GradientAngle = 90
        Me.PanelEx191.TabIndex = 0
        '
        'LabelX136
        '
        Me.LabelX136.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX136.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX136.ForeColor = System.Drawing.Color.White
        Me.LabelX136.Location = New System.Drawing.Point(0, 0)
        Me.LabelX136.Name = "LabelX136"
        Me.LabelX136.PaddingLeft = 5
        Me.LabelX136.Size = New System.Drawing.Size(417, 25)
        Me.LabelX136.TabIndex = 0
        Me.LabelX136.Text = "Selection MUST Appear in Another Selection LIST"
        '
        'PanelEx192
        '
        Me.PanelEx192.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx192.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx192.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx192.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx192.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx192.Name = "PanelEx192"
        Me.PanelEx192.Size = New System.Drawing.Size(1, 58)
        Me.PanelEx192.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx192.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx192.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx192.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx192.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx192.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx192.Style.GradientAngle = 90
        Me.PanelEx192.TabIndex = 1
        '
        'PanelEx193
        '
        Me.PanelEx193.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx193.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx193.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx193.Location = New System.Drawing.Point(416, 25)
        Me.PanelEx193.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx193.Name = "PanelEx193"
        Me.PanelEx193.Size = New System.Drawing.Size(1, 58)
        Me.PanelEx193.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx193.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx193.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx193.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx193.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx193.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx193.Style.GradientAngle = 90
        Me.PanelEx193.TabIndex = 2
        '
        'PanelEx194
        '
        Me.PanelEx194.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx194.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx194.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx194.Location = New System.Drawing.Point(1, 83)
        Me.PanelEx194.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx194.Name = "PanelEx194"
        Me.PanelEx194.Size = New System.Drawing.Size(415, 1)
        Me.PanelEx194.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx194.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx194.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx194.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx194.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx194.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx194.Style.GradientAngle = 90
        Me.PanelEx194.TabIndex = 3
        '
        'TableLayoutPanel106
        '
        Me.TableLayoutPanel106.ColumnCount = 3
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel106.Controls.Add(Me.Panel33, 1, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.PanelEx25, 0, 0)
        Me.TableLayoutPanel106.Controls.Add(Me.PanelEx188, 0, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.PanelEx189, 2, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.PanelEx190, 1, 2)
        Me.TableLayoutPanel106.Location = New System.Drawing.Point(428, 167)
        Me.TableLayoutPanel106.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel106.Name = "TableLayoutPanel106"
        Me.TableLayoutPanel106.RowCount = 3
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel106.Size = New System.Drawing.Size(349, 159)
        Me.TableLayoutPanel106.TabIndex = 522
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.Controls.Add(Me.autosearchv)
        Me.Panel33.Controls.Add(Me.autousesearchc)
        Me.Panel33.Controls.Add(Me.LabelX132)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(1, 25)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(347, 133)
        Me.Panel33.TabIndex = 0
        '
        'autosearchv
        '
        Me.autosearchv.Border.Class = "TextBoxBorder"
        Me.autosearchv.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autosearchv.Location = New System.Drawing.Point(9, 66)
        Me.autosearchv.Multiline = True
        Me.autosearchv.Name = "autosearchv"
        Me.autosearchv.PreventEnterBeep = True
        Me.autosearchv.Size = New System.Drawing.Size(328, 58)
        Me.autosearchv.TabIndex = 70
        '
        'autousesearchc
        '
        Me.autousesearchc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autousesearchc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autousesearchc.BackgroundStyle.WordWrap = True
        Me.autousesearchc.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.autousesearchc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autousesearchc.Location = New System.Drawing.Point(10, 38)
        Me.autousesearchc.Name = "autousesearchc"
        Me.autousesearchc.Size = New System.Drawing.Size(225, 19)
        Me.autousesearchc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autousesearchc.TabIndex = 69
        Me.autousesearchc.Text = "Use Race Dets String Search"
        '
        'LabelX132
        '
        Me.LabelX132.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX132.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX132.ForeColor = System.Drawing.Color.Black
        Me.LabelX132.Location = New System.Drawing.Point(0, 0)
        Me.LabelX132.Name = "LabelX132"
        Me.LabelX132.Size = New System.Drawing.Size(347, 34)
        Me.LabelX132.TabIndex = 0
        Me.LabelX132.Text = "Comma (,) Separated List of Strings. If any of the strings is found in the Race " &
    "Dets as provided by Betfair/Betdaq the criteria is hit. "
        Me.LabelX132.WordWrap = True
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel106.SetColumnSpan(Me.PanelEx25, 3)
        Me.PanelEx25.Controls.Add(Me.LabelX133)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx25.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(349, 25)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 0
        '
        'LabelX133
        '
        Me.LabelX133.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX133.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX133.ForeColor = System.Drawing.Color.White
        Me.LabelX133.Location = New System.Drawing.Point(0, 0)
        Me.LabelX133.Name = "LabelX133"
        Me.LabelX133.PaddingLeft = 5
        Me.LabelX133.Size = New System.Drawing.Size(349, 25)
        Me.LabelX133.TabIndex = 0
        Me.LabelX133.Text = "Race Dets String Search"
        '
        'PanelEx188
        '
        Me.PanelEx188.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx188.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx188.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx188.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx188.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx188.Name = "PanelEx188"
        Me.PanelEx188.Size = New System.Drawing.Size(1, 133)
        Me.PanelEx188.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx188.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx188.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx188.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx188.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx188.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx188.Style.GradientAngle = 90
        Me.PanelEx188.TabIndex = 1
        '
        'PanelEx189
        '
        Me.PanelEx189.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx189.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx189.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx189.Location = New System.Drawing.Point(348, 25)
        Me.PanelEx189.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx189.Name = "PanelEx189"
        Me.PanelEx189.Size = New System.Drawing.Size(1, 133)
        Me.PanelEx189.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx189.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx189.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx189.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx189.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx189.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx189.Style.GradientAngle = 90
        Me.PanelEx189.TabIndex = 2
        '
        'PanelEx190
        '
        Me.PanelEx190.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx190.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx190.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx190.Location = New System.Drawing.Point(1, 158)
        Me.PanelEx190.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx190.Name = "PanelEx190"
        Me.PanelEx190.Size = New System.Drawing.Size(347, 1)
        Me.PanelEx190.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx190.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx190.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx190.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx190.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx190.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx190.Style.GradientAngle = 90
        Me.PanelEx190.TabIndex = 3
        '
        'TableLayoutPanel94
        '
        Me.TableLayoutPanel94.ColumnCount = 3
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel94.Controls.Add(Me.Panel63, 1, 1)
        Me.TableLayoutPanel94.Controls.Add(Me.PanelEx164, 0, 0)
        Me.TableLayoutPanel94.Controls.Add(Me.PanelEx165, 0, 1)
        Me.TableLayoutPanel94.Controls.Add(Me.PanelEx175, 2, 1)
        Me.TableLayoutPanel94.Controls.Add(Me.PanelEx176, 1, 2)
        Me.TableLayoutPanel94.Location = New System.Drawing.Point(5, 238)
        Me.TableLayoutPanel94.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel94.Name = "TableLayoutPanel94"
        Me.TableLayoutPanel94.RowCount = 3
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel94.Size = New System.Drawing.Size(418, 60)
        Me.TableLayoutPanel94.TabIndex = 521
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.White
        Me.Panel63.Controls.Add(Me.TableLayoutPanel95)
        Me.Panel63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel63.Location = New System.Drawing.Point(1, 25)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(416, 34)
        Me.Panel63.TabIndex = 0
        '
        'TableLayoutPanel95
        '
        Me.TableLayoutPanel95.ColumnCount = 5
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.Controls.Add(Me.autoglobalsteamticksv, 4, 0)
        Me.TableLayoutPanel95.Controls.Add(Me.autoglobalsteamv, 3, 0)
        Me.TableLayoutPanel95.Controls.Add(Me.autoglobalsteamopv, 2, 0)
        Me.TableLayoutPanel95.Controls.Add(Me.autoglobalsteamonc, 0, 0)
        Me.TableLayoutPanel95.Controls.Add(Me.LabelX134, 1, 0)
        Me.TableLayoutPanel95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel95.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel95.Name = "TableLayoutPanel95"
        Me.TableLayoutPanel95.RowCount = 1
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.Size = New System.Drawing.Size(416, 34)
        Me.TableLayoutPanel95.TabIndex = 533
        '
        'autoglobalsteamticksv
        '
        Me.autoglobalsteamticksv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoglobalsteamticksv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoglobalsteamticksv.FormattingEnabled = True
        Me.autoglobalsteamticksv.Items.AddRange(New Object() {"Ticks", "Percent"})
        Me.autoglobalsteamticksv.Location = New System.Drawing.Point(338, 3)
        Me.autoglobalsteamticksv.Name = "autoglobalsteamticksv"
        Me.autoglobalsteamticksv.Size = New System.Drawing.Size(75, 25)
        Me.autoglobalsteamticksv.TabIndex = 535
        Me.autoglobalsteamticksv.Text = "Ticks"
        '
        'autoglobalsteamv
        '
        Me.autoglobalsteamv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.autoglobalsteamv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autoglobalsteamv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autoglobalsteamv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoglobalsteamv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoglobalsteamv.Location = New System.Drawing.Point(283, 3)
        Me.autoglobalsteamv.MaxValue = 1000
        Me.autoglobalsteamv.MinValue = 0
        Me.autoglobalsteamv.Name = "autoglobalsteamv"
        Me.autoglobalsteamv.ShowUpDown = True
        Me.autoglobalsteamv.Size = New System.Drawing.Size(49, 26)
        Me.autoglobalsteamv.TabIndex = 526
        Me.autoglobalsteamv.Value = 5
        '
        'autoglobalsteamopv
        '
        Me.autoglobalsteamopv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoglobalsteamopv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoglobalsteamopv.FormattingEnabled = True
        Me.autoglobalsteamopv.Items.AddRange(New Object() {"<= From Highest High", ">= From Lowest Low"})
        Me.autoglobalsteamopv.Location = New System.Drawing.Point(103, 3)
        Me.autoglobalsteamopv.Name = "autoglobalsteamopv"
        Me.autoglobalsteamopv.Size = New System.Drawing.Size(174, 25)
        Me.autoglobalsteamopv.TabIndex = 534
        Me.autoglobalsteamopv.Text = "<= From Highest High"
        '
        'autoglobalsteamonc
        '
        Me.autoglobalsteamonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autoglobalsteamonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.autoglobalsteamonc.BackgroundStyle.WordWrap = True
        Me.autoglobalsteamonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.autoglobalsteamonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoglobalsteamonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoglobalsteamonc.Location = New System.Drawing.Point(3, 3)
        Me.autoglobalsteamonc.Name = "autoglobalsteamonc"
        Me.autoglobalsteamonc.Size = New System.Drawing.Size(24, 28)
        Me.autoglobalsteamonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autoglobalsteamonc.TabIndex = 522
        '
        'LabelX134
        '
        Me.LabelX134.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX134.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX134.Location = New System.Drawing.Point(30, 0)
        Me.LabelX134.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX134.Name = "LabelX134"
        Me.LabelX134.Size = New System.Drawing.Size(70, 34)
        Me.LabelX134.TabIndex = 523
        Me.LabelX134.Text = "Selection Odds"
        Me.LabelX134.WordWrap = True
        '
        'PanelEx164
        '
        Me.PanelEx164.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx164.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel94.SetColumnSpan(Me.PanelEx164, 3)
        Me.PanelEx164.Controls.Add(Me.TableLayoutPanel100)
        Me.PanelEx164.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx164.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx164.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx164.Name = "PanelEx164"
        Me.PanelEx164.Size = New System.Drawing.Size(418, 25)
        Me.PanelEx164.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx164.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx164.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx164.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx164.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx164.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx164.Style.GradientAngle = 90
        Me.PanelEx164.TabIndex = 0
        '
        'TableLayoutPanel100
        '
        Me.TableLayoutPanel100.ColumnCount = 2
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel100.Controls.Add(Me.PanelEx183, 1, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.LabelX127, 0, 0)
        Me.TableLayoutPanel100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel100.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel100.Name = "TableLayoutPanel100"
        Me.TableLayoutPanel100.RowCount = 1
        Me.TableLayoutPanel100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel100.Size = New System.Drawing.Size(418, 25)
        Me.TableLayoutPanel100.TabIndex = 539
        '
        'PanelEx183
        '
        Me.PanelEx183.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx183.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx183.Controls.Add(Me.ButtonX28)
        Me.PanelEx183.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx183.Location = New System.Drawing.Point(361, 3)
        Me.PanelEx183.Name = "PanelEx183"
        Me.PanelEx183.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx183.Size = New System.Drawing.Size(54, 19)
        Me.PanelEx183.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx183.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx183.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx183.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx183.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx183.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx183.Style.GradientAngle = 90
        Me.PanelEx183.TabIndex = 538
        '
        'ButtonX28
        '
        Me.ButtonX28.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX28.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX28.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX28.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX28.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX28.Name = "ButtonX28"
        Me.ButtonX28.Size = New System.Drawing.Size(52, 17)
        Me.ButtonX28.Symbol = "57539"
        Me.ButtonX28.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX28.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX28.SymbolSize = 15.0!
        Me.ButtonX28.TabIndex = 480
        Me.ButtonX28.Text = "Edit"
        '
        'LabelX127
        '
        Me.LabelX127.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX127.ForeColor = System.Drawing.Color.White
        Me.LabelX127.Location = New System.Drawing.Point(1, 3)
        Me.LabelX127.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelX127.Name = "LabelX127"
        Me.LabelX127.PaddingLeft = 5
        Me.LabelX127.Size = New System.Drawing.Size(356, 19)
        Me.LabelX127.TabIndex = 534
        Me.LabelX127.Text = "Steamers && Drifters - Edit Refresh in LANTAVAN Global Settings"
        '
        'PanelEx165
        '
        Me.PanelEx165.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx165.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx165.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx165.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx165.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx165.Name = "PanelEx165"
        Me.PanelEx165.Size = New System.Drawing.Size(1, 34)
        Me.PanelEx165.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx165.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx165.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx165.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx165.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx165.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx165.Style.GradientAngle = 90
        Me.PanelEx165.TabIndex = 1
        '
        'PanelEx175
        '
        Me.PanelEx175.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx175.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx175.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx175.Location = New System.Drawing.Point(417, 25)
        Me.PanelEx175.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx175.Name = "PanelEx175"
        Me.PanelEx175.Size = New System.Drawing.Size(1, 34)
        Me.PanelEx175.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx175.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx175.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx175.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx175.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx175.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx175.Style.GradientAngle = 90
        Me.PanelEx175.TabIndex = 2
        '
        'PanelEx176
        '
        Me.PanelEx176.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx176.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx176.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx176.Location = New System.Drawing.Point(1, 59)
        Me.PanelEx176.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx176.Name = "PanelEx176"
        Me.PanelEx176.Size = New System.Drawing.Size(416, 1)
        Me.PanelEx176.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx176.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx176.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx176.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx176.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx176.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx176.Style.GradientAngle = 90
        Me.PanelEx176.TabIndex = 3
        '
        'TableLayoutPanel78
        '
        Me.TableLayoutPanel78.ColumnCount = 3
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel78.Controls.Add(Me.Panel54, 1, 1)
        Me.TableLayoutPanel78.Controls.Add(Me.PanelEx146, 0, 0)
        Me.TableLayoutPanel78.Controls.Add(Me.PanelEx147, 0, 1)
        Me.TableLayoutPanel78.Controls.Add(Me.PanelEx148, 2, 1)
        Me.TableLayoutPanel78.Controls.Add(Me.PanelEx149, 1, 2)
        Me.TableLayoutPanel78.Location = New System.Drawing.Point(5, 301)
        Me.TableLayoutPanel78.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel78.Name = "TableLayoutPanel78"
        Me.TableLayoutPanel78.RowCount = 3
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel78.Size = New System.Drawing.Size(417, 64)
        Me.TableLayoutPanel78.TabIndex = 519
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.White
        Me.Panel54.Controls.Add(Me.TableLayoutPanel79)
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel54.Location = New System.Drawing.Point(1, 25)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel54.Size = New System.Drawing.Size(415, 38)
        Me.Panel54.TabIndex = 0
        '
        'TableLayoutPanel79
        '
        Me.TableLayoutPanel79.ColumnCount = 2
        Me.TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel79.Controls.Add(Me.autotickv, 1, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.LabelX95, 0, 0)
        Me.TableLayoutPanel79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel79.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel79.Name = "TableLayoutPanel79"
        Me.TableLayoutPanel79.RowCount = 1
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel79.Size = New System.Drawing.Size(413, 36)
        Me.TableLayoutPanel79.TabIndex = 528
        '
        'autotickv
        '
        Me.autotickv.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autotickv.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autotickv.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autotickv.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autotickv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autotickv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autotickv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autotickv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autotickv.Location = New System.Drawing.Point(336, 3)
        Me.autotickv.MaxValue = 1000
        Me.autotickv.MinValue = 1
        Me.autotickv.Name = "autotickv"
        Me.autotickv.ShowUpDown = True
        Me.autotickv.Size = New System.Drawing.Size(74, 25)
        Me.autotickv.TabIndex = 514
        Me.autotickv.Value = 100
        '
        'LabelX95
        '
        Me.LabelX95.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX95.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX95.Location = New System.Drawing.Point(3, 3)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(327, 30)
        Me.LabelX95.TabIndex = 511
        Me.LabelX95.Text = "Tick Difference Must Be Less Than or Equal To "
        Me.LabelX95.WordWrap = True
        '
        'PanelEx146
        '
        Me.PanelEx146.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx146.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel78.SetColumnSpan(Me.PanelEx146, 3)
        Me.PanelEx146.Controls.Add(Me.LabelX96)
        Me.PanelEx146.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx146.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx146.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx146.Name = "PanelEx146"
        Me.PanelEx146.Size = New System.Drawing.Size(417, 25)
        Me.PanelEx146.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx146.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx146.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx146.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx146.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx146.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx146.Style.GradientAngle = 90
        Me.PanelEx146.TabIndex = 0
        '
        'LabelX96
        '
        Me.LabelX96.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX96.ForeColor = System.Drawing.Color.White
        Me.LabelX96.Location = New System.Drawing.Point(0, 0)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.PaddingLeft = 5
        Me.LabelX96.Size = New System.Drawing.Size(417, 25)
        Me.LabelX96.TabIndex = 0
        Me.LabelX96.Text = "Tick Difference Between Back && Lay Win Odds"
        '
        'PanelEx147
        '
        Me.PanelEx147.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx147.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx147.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx147.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx147.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx147.Name = "PanelEx147"
        Me.PanelEx147.Size = New System.Drawing.Size(1, 38)
        Me.PanelEx147.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx147.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx147.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx147.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx147.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx147.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx147.Style.GradientAngle = 90
        Me.PanelEx147.TabIndex = 1
        '
        'PanelEx148
        '
        Me.PanelEx148.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx148.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx148.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx148.Location = New System.Drawing.Point(416, 25)
        Me.PanelEx148.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx148.Name = "PanelEx148"
        Me.PanelEx148.Size = New System.Drawing.Size(1, 38)
        Me.PanelEx148.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx148.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx148.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx148.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx148.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx148.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx148.Style.GradientAngle = 90
        Me.PanelEx148.TabIndex = 2
        '
        'PanelEx149
        '
        Me.PanelEx149.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx149.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx149.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx149.Location = New System.Drawing.Point(1, 63)
        Me.PanelEx149.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx149.Name = "PanelEx149"
        Me.PanelEx149.Size = New System.Drawing.Size(415, 1)
        Me.PanelEx149.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx149.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx149.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx149.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx149.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx149.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx149.Style.GradientAngle = 90
        Me.PanelEx149.TabIndex = 3
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.ColumnCount = 3
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.Panel46, 1, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.PanelEx120, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.PanelEx121, 0, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.PanelEx122, 2, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.PanelEx145, 1, 2)
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(427, 95)
        Me.TableLayoutPanel62.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 3
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(350, 66)
        Me.TableLayoutPanel62.TabIndex = 518
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.Controls.Add(Me.TableLayoutPanel77)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(1, 25)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(348, 40)
        Me.Panel46.TabIndex = 0
        '
        'TableLayoutPanel77
        '
        Me.TableLayoutPanel77.ColumnCount = 6
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel77.Controls.Add(Me.autofavrankv2, 5, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.autofavopv2, 4, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.autofavrankv, 2, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.LabelX93, 0, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.autofavopv, 1, 0)
        Me.TableLayoutPanel77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel77.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel77.Name = "TableLayoutPanel77"
        Me.TableLayoutPanel77.RowCount = 1
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel77.Size = New System.Drawing.Size(348, 40)
        Me.TableLayoutPanel77.TabIndex = 528
        '
        'autofavrankv2
        '
        Me.autofavrankv2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autofavrankv2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autofavrankv2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autofavrankv2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.autofavrankv2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autofavrankv2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.autofavrankv2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autofavrankv2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
