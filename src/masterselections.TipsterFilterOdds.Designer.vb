Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        '
        'jsonmaxwin
        '
        '
        '
        '
        Me.jsonmaxwin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsonmaxwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonmaxwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonmaxwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonmaxwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonmaxwin.Increment = 0.01R
        Me.jsonmaxwin.Location = New System.Drawing.Point(254, 30)
        Me.jsonmaxwin.MaxValue = 1000.0R
        Me.jsonmaxwin.MinValue = 1.0R
        Me.jsonmaxwin.Name = "jsonmaxwin"
        Me.jsonmaxwin.ShowUpDown = True
        Me.jsonmaxwin.Size = New System.Drawing.Size(152, 25)
        Me.jsonmaxwin.TabIndex = 515
        Me.jsonmaxwin.Value = 1000.0R
        '
        'jsonminwin
        '
        '
        '
        '
        Me.jsonminwin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsonminwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonminwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonminwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonminwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonminwin.Increment = 0.01R
        Me.jsonminwin.Location = New System.Drawing.Point(95, 30)
        Me.jsonminwin.MaxValue = 1000.0R
        Me.jsonminwin.MinValue = 1.0R
        Me.jsonminwin.Name = "jsonminwin"
        Me.jsonminwin.ShowUpDown = True
        Me.jsonminwin.Size = New System.Drawing.Size(152, 25)
        Me.jsonminwin.TabIndex = 516
        Me.jsonminwin.Value = 1.0R
        '
        'jsonminextra
        '
        '
        '
        '
        Me.jsonminextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonminextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonminextra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonminextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonminextra.Increment = 0.01R
        Me.jsonminextra.Location = New System.Drawing.Point(95, 100)
        Me.jsonminextra.MaxValue = 1000.0R
        Me.jsonminextra.MinValue = 1.0R
        Me.jsonminextra.Name = "jsonminextra"
        Me.jsonminextra.ShowUpDown = True
        Me.jsonminextra.Size = New System.Drawing.Size(152, 25)
        Me.jsonminextra.TabIndex = 516
        Me.jsonminextra.Value = 1.0R
        '
        'jsonminplace
        '
        '
        '
        '
        Me.jsonminplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonminplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonminplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonminplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonminplace.Increment = 0.01R
        Me.jsonminplace.Location = New System.Drawing.Point(95, 65)
        Me.jsonminplace.MaxValue = 1000.0R
        Me.jsonminplace.MinValue = 1.0R
        Me.jsonminplace.Name = "jsonminplace"
        Me.jsonminplace.ShowUpDown = True
        Me.jsonminplace.Size = New System.Drawing.Size(152, 25)
        Me.jsonminplace.TabIndex = 516
        Me.jsonminplace.Value = 1.0R
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.White
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(1, 1)
        Me.LabelX44.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(90, 25)
        Me.LabelX44.TabIndex = 515
        Me.LabelX44.Text = "Market"
        Me.LabelX44.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX46
        '
        Me.LabelX46.BackColor = System.Drawing.Color.White
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX46.ForeColor = System.Drawing.Color.Black
        Me.LabelX46.Location = New System.Drawing.Point(251, 1)
        Me.LabelX46.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(158, 25)
        Me.LabelX46.TabIndex = 513
        Me.LabelX46.Text = "Upper Odds <="
        Me.LabelX46.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX47
        '
        Me.LabelX47.BackColor = System.Drawing.Color.White
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX47.ForeColor = System.Drawing.Color.Black
        Me.LabelX47.Location = New System.Drawing.Point(92, 1)
        Me.LabelX47.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(158, 25)
        Me.LabelX47.TabIndex = 512
        Me.LabelX47.Text = "Lower Odds =>"
        Me.LabelX47.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX48
        '
        Me.LabelX48.BackColor = System.Drawing.Color.White
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.Location = New System.Drawing.Point(4, 30)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(84, 28)
        Me.LabelX48.TabIndex = 516
        Me.LabelX48.Text = "Win"
        '
        'LabelX49
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.Location = New System.Drawing.Point(4, 65)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(84, 28)
        Me.LabelX49.TabIndex = 517
        Me.LabelX49.Text = "Place"
        '
        'LabelX50
        '
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX50.Location = New System.Drawing.Point(4, 100)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(84, 29)
        Me.LabelX50.TabIndex = 518
        Me.LabelX50.Text = "Extra Place"
        '
        'PanelEx127
        '
        Me.PanelEx127.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx127.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel65.SetColumnSpan(Me.PanelEx127, 3)
        Me.PanelEx127.Controls.Add(Me.LabelX81)
        Me.PanelEx127.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx127.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx127.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx127.Name = "PanelEx127"
        Me.PanelEx127.Size = New System.Drawing.Size(412, 25)
        Me.PanelEx127.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx127.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx127.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx127.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx127.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx127.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx127.Style.GradientAngle = 90
        Me.PanelEx127.TabIndex = 0
        '
        'LabelX81
        '
        Me.LabelX81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX81.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX81.ForeColor = System.Drawing.Color.White
        Me.LabelX81.Location = New System.Drawing.Point(0, 0)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.PaddingLeft = 5
        Me.LabelX81.Size = New System.Drawing.Size(412, 25)
        Me.LabelX81.TabIndex = 0
        Me.LabelX81.Text = "Odds Ranges for the Selection"
        '
        'PanelEx128
        '
        Me.PanelEx128.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx128.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx128.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx128.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx128.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx128.Name = "PanelEx128"
        Me.PanelEx128.Size = New System.Drawing.Size(1, 133)
        Me.PanelEx128.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx128.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx128.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx128.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx128.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx128.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx128.Style.GradientAngle = 90
        Me.PanelEx128.TabIndex = 1
        '
        'PanelEx129
        '
        Me.PanelEx129.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx129.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx129.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx129.Location = New System.Drawing.Point(411, 25)
        Me.PanelEx129.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx129.Name = "PanelEx129"
        Me.PanelEx129.Size = New System.Drawing.Size(1, 133)
        Me.PanelEx129.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx129.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx129.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx129.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx129.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx129.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx129.Style.GradientAngle = 90
        Me.PanelEx129.TabIndex = 2
        '
        'PanelEx130
        '
        Me.PanelEx130.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx130.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx130.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx130.Location = New System.Drawing.Point(1, 158)
        Me.PanelEx130.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx130.Name = "PanelEx130"
        Me.PanelEx130.Size = New System.Drawing.Size(410, 1)
        Me.PanelEx130.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx130.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx130.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx130.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx130.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx130.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx130.Style.GradientAngle = 90
        Me.PanelEx130.TabIndex = 3
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.ColumnCount = 3
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.Panel47, 1, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.PanelEx123, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.PanelEx124, 0, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.PanelEx125, 2, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.PanelEx126, 1, 2)
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(424, 109)
        Me.TableLayoutPanel63.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 3
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(347, 118)
        Me.TableLayoutPanel63.TabIndex = 517
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.Controls.Add(Me.TableLayoutPanel68)
        Me.Panel47.Controls.Add(Me.TableLayoutPanel64)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(1, 25)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(345, 92)
        Me.Panel47.TabIndex = 0
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.ColumnCount = 2
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.jsonfavclear, 0, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.jsonfavclearvalue, 1, 0)
        Me.TableLayoutPanel68.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(0, 45)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 1
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(345, 47)
        Me.TableLayoutPanel68.TabIndex = 530
        '
        'jsonfavclear
        '
        Me.jsonfavclear.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonfavclear.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.jsonfavclear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonfavclear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavclear.Location = New System.Drawing.Point(3, 3)
        Me.jsonfavclear.Name = "jsonfavclear"
        Me.jsonfavclear.Size = New System.Drawing.Size(259, 41)
        Me.jsonfavclear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.jsonfavclear.TabIndex = 512
        Me.jsonfavclear.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        '
        'jsonfavclearvalue
        '
        '
        '
        '
        Me.jsonfavclearvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsonfavclearvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonfavclearvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonfavclearvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavclearvalue.Increment = 0.01R
        Me.jsonfavclearvalue.Location = New System.Drawing.Point(268, 10)
        Me.jsonfavclearvalue.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.jsonfavclearvalue.MaxValue = 100.0R
        Me.jsonfavclearvalue.MinValue = 0.01R
        Me.jsonfavclearvalue.Name = "jsonfavclearvalue"
        Me.jsonfavclearvalue.ShowUpDown = True
        Me.jsonfavclearvalue.Size = New System.Drawing.Size(74, 26)
        Me.jsonfavclearvalue.TabIndex = 534
        Me.jsonfavclearvalue.Value = 5.0R
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.ColumnCount = 6
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.jsonfavrank2, 5, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.jsonfavop2, 4, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.LabelX34, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.jsonfavop, 1, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.jsonfavrank, 2, 0)
        Me.TableLayoutPanel64.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 1
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(345, 39)
        Me.TableLayoutPanel64.TabIndex = 528
        '
        'jsonfavrank2
        '
        '
        '
        '
        Me.jsonfavrank2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonfavrank2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonfavrank2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonfavrank2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavrank2.Location = New System.Drawing.Point(288, 6)
        Me.jsonfavrank2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsonfavrank2.MaxValue = 100
        Me.jsonfavrank2.MinValue = 1
        Me.jsonfavrank2.Name = "jsonfavrank2"
        Me.jsonfavrank2.ShowUpDown = True
        Me.jsonfavrank2.Size = New System.Drawing.Size(54, 26)
        Me.jsonfavrank2.TabIndex = 527
        Me.jsonfavrank2.Value = 1
        '
        'jsonfavop2
        '
        Me.jsonfavop2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavop2.FormattingEnabled = True
        Me.jsonfavop2.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.jsonfavop2.Location = New System.Drawing.Point(237, 6)
        Me.jsonfavop2.Margin = New System.Windows.Forms.Padding(2, 6, 2, 10)
        Me.jsonfavop2.Name = "jsonfavop2"
        Me.jsonfavop2.Size = New System.Drawing.Size(46, 26)
        Me.jsonfavop2.TabIndex = 527
        Me.jsonfavop2.Text = "="
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.Location = New System.Drawing.Point(3, 3)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(109, 33)
        Me.LabelX34.TabIndex = 511
        Me.LabelX34.Text = "Win Market Fav. Ranking :"
        Me.LabelX34.WordWrap = True
        '
        'jsonfavop
        '
        Me.jsonfavop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonfavop.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavop.FormattingEnabled = True
        Me.jsonfavop.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.jsonfavop.Location = New System.Drawing.Point(117, 6)
        Me.jsonfavop.Margin = New System.Windows.Forms.Padding(2, 6, 2, 10)
        Me.jsonfavop.Name = "jsonfavop"
        Me.jsonfavop.Size = New System.Drawing.Size(46, 26)
        Me.jsonfavop.TabIndex = 507
        Me.jsonfavop.Text = "="
        '
        'jsonfavrank
        '
        '
        '
        '
        Me.jsonfavrank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonfavrank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonfavrank.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonfavrank.Location = New System.Drawing.Point(168, 6)
        Me.jsonfavrank.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.jsonfavrank.MaxValue = 100
        Me.jsonfavrank.MinValue = 1
        Me.jsonfavrank.Name = "jsonfavrank"
        Me.jsonfavrank.ShowUpDown = True
        Me.jsonfavrank.Size = New System.Drawing.Size(54, 26)
        Me.jsonfavrank.TabIndex = 514
        Me.jsonfavrank.Value = 1
        '
        'PanelEx123
        '
        Me.PanelEx123.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx123.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel63.SetColumnSpan(Me.PanelEx123, 3)
        Me.PanelEx123.Controls.Add(Me.LabelX74)
        Me.PanelEx123.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx123.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx123.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx123.Name = "PanelEx123"
        Me.PanelEx123.Size = New System.Drawing.Size(347, 25)
        Me.PanelEx123.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx123.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx123.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx123.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx123.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx123.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx123.Style.GradientAngle = 90
        Me.PanelEx123.TabIndex = 0
        '
        'LabelX74
        '
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX74.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX74.ForeColor = System.Drawing.Color.White
        Me.LabelX74.Location = New System.Drawing.Point(0, 0)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.PaddingLeft = 5
        Me.LabelX74.Size = New System.Drawing.Size(347, 25)
        Me.LabelX74.TabIndex = 0
        Me.LabelX74.Text = "Favourite Ranking of the Selection"
        '
        'PanelEx124
        '
        Me.PanelEx124.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx124.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx124.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx124.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx124.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx124.Name = "PanelEx124"
        Me.PanelEx124.Size = New System.Drawing.Size(1, 92)
        Me.PanelEx124.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx124.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx124.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx124.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx124.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx124.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx124.Style.GradientAngle = 90
        Me.PanelEx124.TabIndex = 1
        '
        'PanelEx125
        '
        Me.PanelEx125.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx125.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx125.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx125.Location = New System.Drawing.Point(346, 25)
        Me.PanelEx125.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx125.Name = "PanelEx125"
        Me.PanelEx125.Size = New System.Drawing.Size(1, 92)
        Me.PanelEx125.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx125.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx125.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx125.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx125.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx125.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx125.Style.GradientAngle = 90
        Me.PanelEx125.TabIndex = 2
        '
        'PanelEx126
        '
        Me.PanelEx126.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx126.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx126.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx126.Location = New System.Drawing.Point(1, 117)
        Me.PanelEx126.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx126.Name = "PanelEx126"
        Me.PanelEx126.Size = New System.Drawing.Size(345, 1)
        Me.PanelEx126.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx126.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx126.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx126.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx126.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx126.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx126.Style.GradientAngle = 90
        Me.PanelEx126.TabIndex = 3
        '
        'PanelEx174
        '
        Me.PanelEx174.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx174.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx174.Controls.Add(Me.ButtonX26)
        Me.PanelEx174.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx174.Location = New System.Drawing.Point(231, 451)
        Me.PanelEx174.Name = "PanelEx174"
        Me.PanelEx174.Size = New System.Drawing.Size(302, 38)
        Me.PanelEx174.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx174.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx174.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx174.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx174.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx174.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx174.Style.GradientAngle = 90
        Me.PanelEx174.TabIndex = 523
        Me.PanelEx174.Text = "PanelEx56"
        '
        'ButtonX26
        '
        Me.ButtonX26.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX26.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX26.Image = CType(resources.GetObject("ButtonX26.Image"), System.Drawing.Image)
        Me.ButtonX26.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX26.Name = "ButtonX26"
        Me.ButtonX26.Size = New System.Drawing.Size(302, 38)
        Me.ButtonX26.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX26.Symbol = ChrW(&HF0C7)
        Me.ButtonX26.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX26.SymbolSize = 16.0!
        Me.ButtonX26.TabIndex = 13
        Me.ButtonX26.Text = "Confirm Changes"
        '
        'TableLayoutPanel82
        '
        Me.TableLayoutPanel82.ColumnCount = 3
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.Controls.Add(Me.Panel58, 1, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx154, 0, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx155, 0, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx156, 2, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx157, 1, 2)
        Me.TableLayoutPanel82.Location = New System.Drawing.Point(4, 376)
        Me.TableLayoutPanel82.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel82.Name = "TableLayoutPanel82"
        Me.TableLayoutPanel82.RowCount = 3
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.Size = New System.Drawing.Size(412, 56)
        Me.TableLayoutPanel82.TabIndex = 519
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.White
        Me.Panel58.Controls.Add(Me.TableLayoutPanel83)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(1, 25)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(410, 30)
        Me.Panel58.TabIndex = 0
        '
        'TableLayoutPanel83
        '
        Me.TableLayoutPanel83.ColumnCount = 2
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel83.Controls.Add(Me.jsontickv, 1, 0)
        Me.TableLayoutPanel83.Controls.Add(Me.LabelX99, 0, 0)
        Me.TableLayoutPanel83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel83.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel83.Name = "TableLayoutPanel83"
        Me.TableLayoutPanel83.RowCount = 1
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Size = New System.Drawing.Size(410, 30)
        Me.TableLayoutPanel83.TabIndex = 528
        '
        'jsontickv
        '
        '
        '
        '
        Me.jsontickv.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsontickv.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsontickv.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsontickv.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsontickv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsontickv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsontickv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsontickv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsontickv.Location = New System.Drawing.Point(342, 2)
        Me.jsontickv.Margin = New System.Windows.Forms.Padding(2)
        Me.jsontickv.MaxValue = 1000
        Me.jsontickv.MinValue = 1
        Me.jsontickv.Name = "jsontickv"
        Me.jsontickv.ShowUpDown = True
        Me.jsontickv.Size = New System.Drawing.Size(66, 26)
        Me.jsontickv.TabIndex = 514
        Me.jsontickv.Value = 100
        '
        'LabelX99
        '
        Me.LabelX99.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX99.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX99.Location = New System.Drawing.Point(3, 3)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(334, 24)
        Me.LabelX99.TabIndex = 511
        Me.LabelX99.Text = "Tick Difference Must Be Less Than or Equal To "
        Me.LabelX99.WordWrap = True
        '
        'PanelEx154
        '
        Me.PanelEx154.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx154.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel82.SetColumnSpan(Me.PanelEx154, 3)
        Me.PanelEx154.Controls.Add(Me.LabelX103)
        Me.PanelEx154.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx154.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx154.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx154.Name = "PanelEx154"
        Me.PanelEx154.Size = New System.Drawing.Size(412, 25)
        Me.PanelEx154.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx154.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx154.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx154.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx154.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx154.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx154.Style.GradientAngle = 90
        Me.PanelEx154.TabIndex = 0
        '
        'LabelX103
        '
        Me.LabelX103.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX103.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX103.ForeColor = System.Drawing.Color.White
        Me.LabelX103.Location = New System.Drawing.Point(0, 0)
        Me.LabelX103.Name = "LabelX103"
        Me.LabelX103.PaddingLeft = 5
        Me.LabelX103.Size = New System.Drawing.Size(412, 25)
        Me.LabelX103.TabIndex = 0
        Me.LabelX103.Text = "Tick Difference Between Back && Lay Win Odds"
        '
        'PanelEx155
        '
        Me.PanelEx155.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx155.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx155.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx155.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx155.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx155.Name = "PanelEx155"
        Me.PanelEx155.Size = New System.Drawing.Size(1, 30)
        Me.PanelEx155.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx155.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx155.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx155.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx155.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx155.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx155.Style.GradientAngle = 90
        Me.PanelEx155.TabIndex = 1
        '
        'PanelEx156
        '
        Me.PanelEx156.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx156.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx156.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx156.Location = New System.Drawing.Point(411, 25)
        Me.PanelEx156.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx156.Name = "PanelEx156"
        Me.PanelEx156.Size = New System.Drawing.Size(1, 30)
        Me.PanelEx156.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx156.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx156.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx156.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx156.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx156.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx156.Style.GradientAngle = 90
        Me.PanelEx156.TabIndex = 2
        '
        'PanelEx157
        '
        Me.PanelEx157.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx157.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx157.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx157.Location = New System.Drawing.Point(1, 55)
        Me.PanelEx157.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx157.Name = "PanelEx157"
        Me.PanelEx157.Size = New System.Drawing.Size(410, 1)
        Me.PanelEx157.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx157.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx157.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx157.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx157.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx157.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx157.Style.GradientAngle = 90
        Me.PanelEx157.TabIndex = 3
        '
        'TableLayoutPanel88
        '
        Me.TableLayoutPanel88.ColumnCount = 3
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel88.Controls.Add(Me.Panel61, 1, 1)
        Me.TableLayoutPanel88.Controls.Add(Me.PanelEx166, 0, 0)
        Me.TableLayoutPanel88.Controls.Add(Me.PanelEx167, 0, 1)
        Me.TableLayoutPanel88.Controls.Add(Me.PanelEx168, 2, 1)
        Me.TableLayoutPanel88.Controls.Add(Me.PanelEx169, 1, 2)
        Me.TableLayoutPanel88.Location = New System.Drawing.Point(425, 9)
        Me.TableLayoutPanel88.Name = "TableLayoutPanel88"
        Me.TableLayoutPanel88.RowCount = 3
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel88.Size = New System.Drawing.Size(347, 87)
        Me.TableLayoutPanel88.TabIndex = 516
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.White
        Me.Panel61.Controls.Add(Me.TableLayoutPanel89)
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel61.Location = New System.Drawing.Point(1, 25)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(345, 61)
        Me.Panel61.TabIndex = 0
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.ColumnCount = 2
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel89.Controls.Add(Me.jsonamountc, 0, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.jsonamountv, 1, 1)
        Me.TableLayoutPanel89.Controls.Add(Me.LabelX116, 0, 1)
        Me.TableLayoutPanel89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel89.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        Me.TableLayoutPanel89.RowCount = 2
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel89.Size = New System.Drawing.Size(345, 61)
        Me.TableLayoutPanel89.TabIndex = 0
        '
        'jsonamountc
        '
        Me.jsonamountc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonamountc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.jsonamountc.BackgroundStyle.WordWrap = True
        Me.jsonamountc.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.jsonamountc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonamountc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonamountc.Location = New System.Drawing.Point(3, 3)
        Me.jsonamountc.Name = "jsonamountc"
        Me.jsonamountc.Size = New System.Drawing.Size(254, 24)
        Me.jsonamountc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.jsonamountc.TabIndex = 68
        Me.jsonamountc.Text = "Use Amount Matched Filter"
        '
        'jsonamountv
        '
        '
        '
        '
        Me.jsonamountv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsonamountv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsonamountv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsonamountv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsonamountv.Increment = 100
        Me.jsonamountv.Location = New System.Drawing.Point(263, 33)
        Me.jsonamountv.MaxValue = 1000000000
        Me.jsonamountv.MinValue = 100
        Me.jsonamountv.Name = "jsonamountv"
        Me.jsonamountv.ShowUpDown = True
        Me.jsonamountv.Size = New System.Drawing.Size(79, 25)
        Me.jsonamountv.TabIndex = 516
        Me.jsonamountv.Value = 100
        '
        'LabelX116
        '
        Me.LabelX116.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX116.Location = New System.Drawing.Point(3, 33)
        Me.LabelX116.Name = "LabelX116"
        Me.LabelX116.Size = New System.Drawing.Size(254, 25)
        Me.LabelX116.TabIndex = 69
        Me.LabelX116.Text = "Total Matched on Market is Greater Than"
        Me.LabelX116.WordWrap = True
        '
        'PanelEx166
        '
        Me.PanelEx166.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx166.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel88.SetColumnSpan(Me.PanelEx166, 3)
        Me.PanelEx166.Controls.Add(Me.LabelX117)
        Me.PanelEx166.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx166.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx166.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx166.Name = "PanelEx166"
        Me.PanelEx166.Size = New System.Drawing.Size(347, 25)
        Me.PanelEx166.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx166.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx166.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx166.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx166.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx166.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx166.Style.GradientAngle = 90
        Me.PanelEx166.TabIndex = 0
        '
        'LabelX117
        '
        Me.LabelX117.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX117.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX117.ForeColor = System.Drawing.Color.White
        Me.LabelX117.Location = New System.Drawing.Point(0, 0)
        Me.LabelX117.Name = "LabelX117"
        Me.LabelX117.PaddingLeft = 5
        Me.LabelX117.Size = New System.Drawing.Size(347, 25)
        Me.LabelX117.TabIndex = 0
        Me.LabelX117.Text = "Amount Matched in the Win Market"
    End Sub

End Class
