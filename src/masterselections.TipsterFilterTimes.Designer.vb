Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.day6c.Margin = New System.Windows.Forms.Padding(1)
        Me.day6c.Name = "day6c"
        Me.day6c.Size = New System.Drawing.Size(134, 33)
        Me.day6c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.day6c.TabIndex = 5
        Me.day6c.TabStop = False
        Me.day6c.Text = "Fri"
        '
        'day7c
        '
        Me.day7c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.day7c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.day7c.Location = New System.Drawing.Point(1, 106)
        Me.day7c.Margin = New System.Windows.Forms.Padding(1)
        Me.day7c.Name = "day7c"
        Me.day7c.Size = New System.Drawing.Size(134, 33)
        Me.day7c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.day7c.TabIndex = 5
        Me.day7c.TabStop = False
        Me.day7c.Text = "Sat"
        '
        'PanelEx207
        '
        Me.PanelEx207.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx207.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel114.SetColumnSpan(Me.PanelEx207, 3)
        Me.PanelEx207.Controls.Add(Me.LabelX147)
        Me.PanelEx207.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx207.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx207.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx207.Name = "PanelEx207"
        Me.PanelEx207.Size = New System.Drawing.Size(556, 25)
        Me.PanelEx207.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx207.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx207.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx207.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx207.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx207.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx207.Style.GradientAngle = 90
        Me.PanelEx207.TabIndex = 0
        '
        'LabelX147
        '
        Me.LabelX147.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX147.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX147.ForeColor = System.Drawing.Color.White
        Me.LabelX147.Location = New System.Drawing.Point(0, 0)
        Me.LabelX147.Name = "LabelX147"
        Me.LabelX147.PaddingLeft = 5
        Me.LabelX147.Size = New System.Drawing.Size(556, 25)
        Me.LabelX147.TabIndex = 0
        Me.LabelX147.Text = "Tipster Selections Schedule "
        '
        'PanelEx208
        '
        Me.PanelEx208.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx208.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx208.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx208.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx208.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx208.Name = "PanelEx208"
        Me.PanelEx208.Size = New System.Drawing.Size(1, 166)
        Me.PanelEx208.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx208.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx208.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx208.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx208.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx208.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx208.Style.GradientAngle = 90
        Me.PanelEx208.TabIndex = 1
        '
        'PanelEx209
        '
        Me.PanelEx209.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx209.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx209.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx209.Location = New System.Drawing.Point(555, 25)
        Me.PanelEx209.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx209.Name = "PanelEx209"
        Me.PanelEx209.Size = New System.Drawing.Size(1, 166)
        Me.PanelEx209.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx209.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx209.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx209.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx209.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx209.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx209.Style.GradientAngle = 90
        Me.PanelEx209.TabIndex = 2
        '
        'PanelEx210
        '
        Me.PanelEx210.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx210.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx210.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx210.Location = New System.Drawing.Point(1, 191)
        Me.PanelEx210.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx210.Name = "PanelEx210"
        Me.PanelEx210.Size = New System.Drawing.Size(554, 1)
        Me.PanelEx210.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx210.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx210.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx210.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx210.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx210.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx210.Style.GradientAngle = 90
        Me.PanelEx210.TabIndex = 3
        '
        'SuperTabItem12
        '
        Me.SuperTabItem12.AttachedControl = Me.SuperTabControlPanel20
        Me.SuperTabItem12.FixedTabSize = New System.Drawing.Size(200, 0)
        Me.SuperTabItem12.GlobalItem = False
        Me.SuperTabItem12.Name = "SuperTabItem12"
        Me.SuperTabItem12.Symbol = ChrW(&HF073)
        Me.SuperTabItem12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem12.SymbolSize = 14.0!
        Me.SuperTabItem12.Text = "Schedule Options"
        '
        'SuperTabControlPanel17
        '
        Me.SuperTabControlPanel17.Controls.Add(Me.Panel57)
        Me.SuperTabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel17.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel17.Name = "SuperTabControlPanel17"
        Me.SuperTabControlPanel17.Size = New System.Drawing.Size(780, 504)
        Me.SuperTabControlPanel17.TabIndex = 0
        Me.SuperTabControlPanel17.TabItem = Me.SuperTabItem18
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.TableLayoutPanel111)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel96)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel65)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel63)
        Me.Panel57.Controls.Add(Me.PanelEx174)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel82)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel88)
        Me.Panel57.Controls.Add(Me.TableLayoutPanel90)
        Me.Panel57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel57.Location = New System.Drawing.Point(0, 0)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Padding = New System.Windows.Forms.Padding(40, 60, 40, 60)
        Me.Panel57.Size = New System.Drawing.Size(780, 504)
        Me.Panel57.TabIndex = 1
        '
        'TableLayoutPanel111
        '
        Me.TableLayoutPanel111.ColumnCount = 3
        Me.TableLayoutPanel111.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel111.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel111.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel111.Controls.Add(Me.Panel68, 1, 1)
        Me.TableLayoutPanel111.Controls.Add(Me.PanelEx200, 0, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.PanelEx201, 0, 1)
        Me.TableLayoutPanel111.Controls.Add(Me.PanelEx202, 2, 1)
        Me.TableLayoutPanel111.Controls.Add(Me.PanelEx203, 1, 2)
        Me.TableLayoutPanel111.Location = New System.Drawing.Point(425, 241)
        Me.TableLayoutPanel111.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel111.Name = "TableLayoutPanel111"
        Me.TableLayoutPanel111.RowCount = 3
        Me.TableLayoutPanel111.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel111.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel111.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel111.Size = New System.Drawing.Size(348, 122)
        Me.TableLayoutPanel111.TabIndex = 531
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.White
        Me.Panel68.Controls.Add(Me.TableLayoutPanel112)
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel68.Location = New System.Drawing.Point(1, 25)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(346, 96)
        Me.Panel68.TabIndex = 0
        '
        'TableLayoutPanel112
        '
        Me.TableLayoutPanel112.ColumnCount = 6
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel112.Controls.Add(Me.jsontime4v, 4, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.Line3, 3, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.LabelX143, 5, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.LabelX144, 2, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.jsontime3v, 1, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.jsonusetime2c, 0, 2)
        Me.TableLayoutPanel112.Controls.Add(Me.LabelX145, 5, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.Line4, 3, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.jsontime2v, 4, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.jsonusetime1c, 0, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.jsontime1v, 1, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.LabelX146, 2, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.LabelX148, 2, 1)
        Me.TableLayoutPanel112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel112.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel112.Name = "TableLayoutPanel112"
        Me.TableLayoutPanel112.RowCount = 3
        Me.TableLayoutPanel112.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel112.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel112.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel112.Size = New System.Drawing.Size(346, 96)
        Me.TableLayoutPanel112.TabIndex = 515
        '
        'jsontime4v
        '
        '
        '
        '
        Me.jsontime4v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsontime4v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsontime4v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsontime4v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontime4v.Location = New System.Drawing.Point(238, 64)
        Me.jsontime4v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsontime4v.MaxValue = 23
        Me.jsontime4v.MinValue = 0
        Me.jsontime4v.Name = "jsontime4v"
        Me.jsontime4v.ShowUpDown = True
        Me.jsontime4v.Size = New System.Drawing.Size(44, 26)
        Me.jsontime4v.TabIndex = 515
        Me.jsontime4v.Value = 23
        '
        'Line3
        '
        Me.Line3.ForeColor = System.Drawing.Color.DarkGray
        Me.Line3.Location = New System.Drawing.Point(213, 61)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(14, 32)
        Me.Line3.TabIndex = 515
        Me.Line3.Text = "Line3"
        '
        'LabelX143
        '
        Me.LabelX143.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX143.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX143.Location = New System.Drawing.Point(288, 61)
        Me.LabelX143.Name = "LabelX143"
        Me.LabelX143.Size = New System.Drawing.Size(55, 32)
        Me.LabelX143.TabIndex = 515
        Me.LabelX143.Text = "Hours"
        '
        'LabelX144
        '
        Me.LabelX144.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX144.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX144.Location = New System.Drawing.Point(153, 61)
        Me.LabelX144.Name = "LabelX144"
        Me.LabelX144.Size = New System.Drawing.Size(54, 32)
        Me.LabelX144.TabIndex = 515
        Me.LabelX144.Text = "Hours"
        '
        'jsontime3v
        '
        '
        '
        '
        Me.jsontime3v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsontime3v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsontime3v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsontime3v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontime3v.Location = New System.Drawing.Point(103, 64)
        Me.jsontime3v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsontime3v.MaxValue = 23
        Me.jsontime3v.MinValue = 0
        Me.jsontime3v.Name = "jsontime3v"
        Me.jsontime3v.ShowUpDown = True
        Me.jsontime3v.Size = New System.Drawing.Size(44, 26)
        Me.jsontime3v.TabIndex = 515
        '
        'jsonusetime2c
        '
        Me.jsonusetime2c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonusetime2c.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.jsonusetime2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonusetime2c.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonusetime2c.Location = New System.Drawing.Point(3, 61)
        Me.jsonusetime2c.Name = "jsonusetime2c"
        Me.jsonusetime2c.Size = New System.Drawing.Size(94, 32)
        Me.jsonusetime2c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsonusetime2c.TabIndex = 515
        Me.jsonusetime2c.Text = "Use Time Criteria 2"
        '
        'LabelX145
        '
        Me.LabelX145.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX145.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX145.Location = New System.Drawing.Point(288, 3)
        Me.LabelX145.Name = "LabelX145"
        Me.LabelX145.Size = New System.Drawing.Size(55, 32)
        Me.LabelX145.TabIndex = 515
        Me.LabelX145.Text = "Hours"
        '
        'Line4
        '
        Me.Line4.ForeColor = System.Drawing.Color.DarkGray
        Me.Line4.Location = New System.Drawing.Point(213, 3)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(14, 32)
        Me.Line4.TabIndex = 5
        Me.Line4.Text = "Line4"
        '
        'jsontime2v
        '
        '
        '
        '
        Me.jsontime2v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsontime2v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsontime2v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsontime2v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontime2v.Location = New System.Drawing.Point(238, 6)
        Me.jsontime2v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsontime2v.MaxValue = 23
        Me.jsontime2v.MinValue = 0
        Me.jsontime2v.Name = "jsontime2v"
        Me.jsontime2v.ShowUpDown = True
        Me.jsontime2v.Size = New System.Drawing.Size(44, 26)
        Me.jsontime2v.TabIndex = 3
        Me.jsontime2v.Value = 23
        '
        'jsonusetime1c
        '
        Me.jsonusetime1c.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonusetime1c.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.jsonusetime1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonusetime1c.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonusetime1c.Location = New System.Drawing.Point(3, 3)
        Me.jsonusetime1c.Name = "jsonusetime1c"
        Me.jsonusetime1c.Size = New System.Drawing.Size(94, 32)
        Me.jsonusetime1c.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsonusetime1c.TabIndex = 0
        Me.jsonusetime1c.Text = "Use Time Criteria 1"
        '
        'jsontime1v
        '
        '
        '
        '
        Me.jsontime1v.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsontime1v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsontime1v.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsontime1v.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontime1v.Location = New System.Drawing.Point(103, 6)
        Me.jsontime1v.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsontime1v.MaxValue = 23
        Me.jsontime1v.MinValue = 0
        Me.jsontime1v.Name = "jsontime1v"
        Me.jsontime1v.ShowUpDown = True
        Me.jsontime1v.Size = New System.Drawing.Size(44, 26)
        Me.jsontime1v.TabIndex = 1
        '
        'LabelX146
        '
        Me.LabelX146.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX146.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX146.Location = New System.Drawing.Point(153, 3)
        Me.LabelX146.Name = "LabelX146"
        Me.LabelX146.Size = New System.Drawing.Size(54, 32)
        Me.LabelX146.TabIndex = 6
        Me.LabelX146.Text = "Hours"
        '
        'LabelX148
        '
        Me.LabelX148.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX148.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX148.ForeColor = System.Drawing.Color.Black
        Me.LabelX148.Location = New System.Drawing.Point(153, 41)
        Me.LabelX148.Name = "LabelX148"
        Me.LabelX148.Size = New System.Drawing.Size(54, 14)
        Me.LabelX148.TabIndex = 516
        Me.LabelX148.Text = "OR"
        '
        'PanelEx200
        '
        Me.PanelEx200.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx200.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel111.SetColumnSpan(Me.PanelEx200, 3)
        Me.PanelEx200.Controls.Add(Me.LabelX149)
        Me.PanelEx200.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx200.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx200.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx200.Name = "PanelEx200"
        Me.PanelEx200.Size = New System.Drawing.Size(348, 25)
        Me.PanelEx200.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx200.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx200.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx200.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx200.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx200.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx200.Style.GradientAngle = 90
        Me.PanelEx200.TabIndex = 0
        '
        'LabelX149
        '
        Me.LabelX149.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX149.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX149.ForeColor = System.Drawing.Color.White
        Me.LabelX149.Location = New System.Drawing.Point(0, 0)
        Me.LabelX149.Name = "LabelX149"
        Me.LabelX149.PaddingLeft = 5
        Me.LabelX149.Size = New System.Drawing.Size(348, 25)
        Me.LabelX149.TabIndex = 0
        Me.LabelX149.Text = "GMT Time Must BE Equal to OR Between"
        '
        'PanelEx201
        '
        Me.PanelEx201.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx201.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx201.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx201.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx201.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx201.Name = "PanelEx201"
        Me.PanelEx201.Size = New System.Drawing.Size(1, 96)
        Me.PanelEx201.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx201.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx201.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx201.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx201.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx201.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx201.Style.GradientAngle = 90
        Me.PanelEx201.TabIndex = 1
        '
        'PanelEx202
        '
        Me.PanelEx202.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx202.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx202.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx202.Location = New System.Drawing.Point(347, 25)
        Me.PanelEx202.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx202.Name = "PanelEx202"
        Me.PanelEx202.Size = New System.Drawing.Size(1, 96)
        Me.PanelEx202.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx202.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx202.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx202.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx202.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx202.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx202.Style.GradientAngle = 90
        Me.PanelEx202.TabIndex = 2
        '
        'PanelEx203
        '
        Me.PanelEx203.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx203.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx203.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx203.Location = New System.Drawing.Point(1, 121)
        Me.PanelEx203.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx203.Name = "PanelEx203"
        Me.PanelEx203.Size = New System.Drawing.Size(346, 1)
        Me.PanelEx203.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx203.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx203.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx203.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx203.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx203.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx203.Style.GradientAngle = 90
        Me.PanelEx203.TabIndex = 3
        '
        'TableLayoutPanel96
        '
        Me.TableLayoutPanel96.ColumnCount = 3
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel96.Controls.Add(Me.Panel64, 1, 1)
        Me.TableLayoutPanel96.Controls.Add(Me.PanelEx177, 0, 0)
        Me.TableLayoutPanel96.Controls.Add(Me.PanelEx178, 0, 1)
        Me.TableLayoutPanel96.Controls.Add(Me.PanelEx179, 2, 1)
        Me.TableLayoutPanel96.Controls.Add(Me.PanelEx180, 1, 2)
        Me.TableLayoutPanel96.Location = New System.Drawing.Point(4, 295)
        Me.TableLayoutPanel96.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel96.Name = "TableLayoutPanel96"
        Me.TableLayoutPanel96.RowCount = 3
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel96.Size = New System.Drawing.Size(412, 72)
        Me.TableLayoutPanel96.TabIndex = 527
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.White
        Me.Panel64.Controls.Add(Me.TableLayoutPanel97)
        Me.Panel64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel64.Location = New System.Drawing.Point(1, 25)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(410, 46)
        Me.Panel64.TabIndex = 0
        '
        'TableLayoutPanel97
        '
        Me.TableLayoutPanel97.ColumnCount = 5
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel97.Controls.Add(Me.jsonsteamticksv, 4, 0)
        Me.TableLayoutPanel97.Controls.Add(Me.jsonsteamv, 3, 0)
        Me.TableLayoutPanel97.Controls.Add(Me.jsonsteamopv, 2, 0)
        Me.TableLayoutPanel97.Controls.Add(Me.jsonsteamonc, 0, 0)
        Me.TableLayoutPanel97.Controls.Add(Me.LabelX138, 1, 0)
        Me.TableLayoutPanel97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel97.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel97.Name = "TableLayoutPanel97"
        Me.TableLayoutPanel97.RowCount = 1
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel97.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel97.TabIndex = 533
        '
        'jsonsteamticksv
        '
        Me.jsonsteamticksv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonsteamticksv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonsteamticksv.FormattingEnabled = True
        Me.jsonsteamticksv.Items.AddRange(New Object() {"Ticks", "Percent"})
        Me.jsonsteamticksv.Location = New System.Drawing.Point(345, 10)
        Me.jsonsteamticksv.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.jsonsteamticksv.Name = "jsonsteamticksv"
        Me.jsonsteamticksv.Size = New System.Drawing.Size(60, 25)
        Me.jsonsteamticksv.TabIndex = 535
        Me.jsonsteamticksv.Text = "Ticks"
        '
        'jsonsteamv
        '
        '
        '
        '
        Me.jsonsteamv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsonsteamv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsonsteamv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonsteamv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonsteamv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonsteamv.Location = New System.Drawing.Point(283, 10)
        Me.jsonsteamv.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.jsonsteamv.MaxValue = 1000
        Me.jsonsteamv.MinValue = 0
        Me.jsonsteamv.Name = "jsonsteamv"
        Me.jsonsteamv.ShowUpDown = True
        Me.jsonsteamv.Size = New System.Drawing.Size(54, 26)
        Me.jsonsteamv.TabIndex = 526
        Me.jsonsteamv.Value = 5
        '
        'jsonsteamopv
        '
        Me.jsonsteamopv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonsteamopv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonsteamopv.FormattingEnabled = True
        Me.jsonsteamopv.Items.AddRange(New Object() {"<= From Highest High", ">=From Lowest Low"})
        Me.jsonsteamopv.Location = New System.Drawing.Point(105, 10)
        Me.jsonsteamopv.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.jsonsteamopv.Name = "jsonsteamopv"
        Me.jsonsteamopv.Size = New System.Drawing.Size(170, 25)
        Me.jsonsteamopv.TabIndex = 534
        Me.jsonsteamopv.Text = "<= From Highest High"
        '
        'jsonsteamonc
        '
        Me.jsonsteamonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonsteamonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.jsonsteamonc.BackgroundStyle.WordWrap = True
        Me.jsonsteamonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.jsonsteamonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonsteamonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonsteamonc.Location = New System.Drawing.Point(3, 3)
        Me.jsonsteamonc.Name = "jsonsteamonc"
        Me.jsonsteamonc.Size = New System.Drawing.Size(29, 40)
        Me.jsonsteamonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsonsteamonc.TabIndex = 522
        '
        'LabelX138
        '
        Me.LabelX138.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX138.Location = New System.Drawing.Point(35, 0)
        Me.LabelX138.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX138.Name = "LabelX138"
        Me.LabelX138.Size = New System.Drawing.Size(65, 46)
        Me.LabelX138.TabIndex = 523
        Me.LabelX138.Text = "Selection Odds"
        Me.LabelX138.WordWrap = True
        '
        'PanelEx177
        '
        Me.PanelEx177.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx177.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel96.SetColumnSpan(Me.PanelEx177, 3)
        Me.PanelEx177.Controls.Add(Me.TableLayoutPanel101)
        Me.PanelEx177.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx177.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx177.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx177.Name = "PanelEx177"
        Me.PanelEx177.Size = New System.Drawing.Size(412, 25)
        Me.PanelEx177.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx177.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx177.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx177.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx177.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx177.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx177.Style.GradientAngle = 90
        Me.PanelEx177.TabIndex = 0
        '
        'TableLayoutPanel101
        '
        Me.TableLayoutPanel101.ColumnCount = 2
        Me.TableLayoutPanel101.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel101.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel101.Controls.Add(Me.PanelEx184, 1, 0)
        Me.TableLayoutPanel101.Controls.Add(Me.LabelX128, 0, 0)
        Me.TableLayoutPanel101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel101.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel101.Name = "TableLayoutPanel101"
        Me.TableLayoutPanel101.RowCount = 1
        Me.TableLayoutPanel101.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel101.Size = New System.Drawing.Size(412, 25)
        Me.TableLayoutPanel101.TabIndex = 539
        '
        'PanelEx184
        '
        Me.PanelEx184.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx184.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx184.Controls.Add(Me.ButtonX29)
        Me.PanelEx184.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx184.Location = New System.Drawing.Point(355, 3)
        Me.PanelEx184.Name = "PanelEx184"
        Me.PanelEx184.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx184.Size = New System.Drawing.Size(54, 19)
        Me.PanelEx184.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx184.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx184.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx184.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx184.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx184.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx184.Style.GradientAngle = 90
        Me.PanelEx184.TabIndex = 538
        '
        'ButtonX29
        '
        Me.ButtonX29.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX29.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX29.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX29.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX29.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX29.Name = "ButtonX29"
        Me.ButtonX29.Size = New System.Drawing.Size(52, 17)
        Me.ButtonX29.Symbol = "57539"
        Me.ButtonX29.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX29.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX29.SymbolSize = 15.0!
        Me.ButtonX29.TabIndex = 480
        Me.ButtonX29.Text = "Edit"
        '
        'LabelX128
        '
        Me.LabelX128.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX128.ForeColor = System.Drawing.Color.White
        Me.LabelX128.Location = New System.Drawing.Point(3, 3)
        Me.LabelX128.Name = "LabelX128"
        Me.LabelX128.PaddingLeft = 5
        Me.LabelX128.Size = New System.Drawing.Size(346, 19)
        Me.LabelX128.TabIndex = 534
        Me.LabelX128.Text = "Steamers && Drifters - Edit Refresh in LANTAVAN Global Settings"
        '
        'PanelEx178
        '
        Me.PanelEx178.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx178.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx178.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx178.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx178.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx178.Name = "PanelEx178"
        Me.PanelEx178.Size = New System.Drawing.Size(1, 46)
        Me.PanelEx178.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx178.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx178.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx178.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx178.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx178.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx178.Style.GradientAngle = 90
        Me.PanelEx178.TabIndex = 1
        '
        'PanelEx179
        '
        Me.PanelEx179.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx179.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx179.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx179.Location = New System.Drawing.Point(411, 25)
        Me.PanelEx179.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx179.Name = "PanelEx179"
        Me.PanelEx179.Size = New System.Drawing.Size(1, 46)
        Me.PanelEx179.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx179.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx179.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx179.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx179.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx179.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx179.Style.GradientAngle = 90
        Me.PanelEx179.TabIndex = 2
        '
        'PanelEx180
        '
        Me.PanelEx180.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx180.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx180.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx180.Location = New System.Drawing.Point(1, 71)
        Me.PanelEx180.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx180.Name = "PanelEx180"
        Me.PanelEx180.Size = New System.Drawing.Size(410, 1)
        Me.PanelEx180.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx180.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx180.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx180.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx180.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx180.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx180.Style.GradientAngle = 90
        Me.PanelEx180.TabIndex = 3
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.ColumnCount = 3
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel65.Controls.Add(Me.Panel48, 1, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.PanelEx127, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.PanelEx128, 0, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.PanelEx129, 2, 1)
        Me.TableLayoutPanel65.Controls.Add(Me.PanelEx130, 1, 2)
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(5, 127)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 3
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(412, 159)
        Me.TableLayoutPanel65.TabIndex = 522
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.White
        Me.Panel48.Controls.Add(Me.TableLayoutPanel33)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel48.Location = New System.Drawing.Point(1, 25)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(410, 133)
        Me.Panel48.TabIndex = 0
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.jsonmaxextra, 2, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.jsonmaxplace, 2, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.jsonmaxwin, 2, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.jsonminwin, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.jsonminextra, 1, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.jsonminplace, 1, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX44, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX46, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX47, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX48, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX49, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX50, 0, 3)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 4
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(410, 133)
        Me.TableLayoutPanel33.TabIndex = 514
        '
        'jsonmaxextra
        '
        '
        '
        '
        Me.jsonmaxextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsonmaxextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonmaxextra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonmaxextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonmaxextra.Increment = 0.01R
        Me.jsonmaxextra.Location = New System.Drawing.Point(254, 100)
        Me.jsonmaxextra.MaxValue = 1000R
        Me.jsonmaxextra.MinValue = 1R
        Me.jsonmaxextra.Name = "jsonmaxextra"
        Me.jsonmaxextra.ShowUpDown = True
        Me.jsonmaxextra.Size = New System.Drawing.Size(152, 25)
        Me.jsonmaxextra.TabIndex = 516
        Me.jsonmaxextra.Value = 1000.0R
        '
        'jsonmaxplace
        '
        '
        '
        '
        Me.jsonmaxplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.jsonmaxplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonmaxplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonmaxplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonmaxplace.Increment = 0.01R
        Me.jsonmaxplace.Location = New System.Drawing.Point(254, 65)
        Me.jsonmaxplace.MaxValue = 1000R
        Me.jsonmaxplace.MinValue = 1R
        Me.jsonmaxplace.Name = "jsonmaxplace"
        Me.jsonmaxplace.ShowUpDown = True
        Me.jsonmaxplace.Size = New System.Drawing.Size(152, 25)
        Me.jsonmaxplace.TabIndex = 516
        Me.jsonmaxplace.Value = 1000.0R
        '
    End Sub
End Class
