Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.sel2place1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2place1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2place1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2place1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2place1.FormattingEnabled = True
        Me.sel2place1.ItemHeight = 17
        Me.sel2place1.Items.AddRange(New Object() {Me.ComboItem17, Me.ComboItem18, Me.ComboItem19})
        Me.sel2place1.Location = New System.Drawing.Point(3, 35)
        Me.sel2place1.Name = "sel2place1"
        Me.sel2place1.Size = New System.Drawing.Size(218, 23)
        Me.sel2place1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2place1.TabIndex = 559
        Me.ComboItem17.Text = "Win Market"
        Me.ComboItem18.Text = "Place Market"
        Me.ComboItem19.Text = "Extra Place Market"
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(3, 3)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(218, 26)
        Me.LabelX14.TabIndex = 560
        Me.LabelX14.Text = "Place Dutch Stake Part in the :"
        Me.LabelX14.WordWrap = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 6
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX15, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2odds1, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2market2, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2on1, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2odds2, 4, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX16, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX20, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2op1, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX21, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2on2, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2op2, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX22, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX23, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX24, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.sel2market1, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX25, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelX26, 5, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(83, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel6.TabIndex = 603
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(1, 1)
        Me.LabelX15.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(65, 20)
        Me.LabelX15.TabIndex = 554
        Me.LabelX15.Text = "Enabled"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2odds1
        '
        '
        '
        '
        Me.sel2odds1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel2odds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2odds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel2odds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2odds1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2odds1.Increment = 0.01R
        Me.sel2odds1.Location = New System.Drawing.Point(318, 25)
        Me.sel2odds1.MaxValue = 1000.0R
        Me.sel2odds1.MinValue = 1.01R
        Me.sel2odds1.Name = "sel2odds1"
        Me.sel2odds1.ShowUpDown = True
        Me.sel2odds1.Size = New System.Drawing.Size(74, 22)
        Me.sel2odds1.TabIndex = 506
        Me.sel2odds1.Value = 3.0R
        '
        'sel2market2
        '
        Me.sel2market2.DisplayMember = "Text"
        Me.sel2market2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2market2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2market2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2market2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2market2.FormattingEnabled = True
        Me.sel2market2.ItemHeight = 17
        Me.sel2market2.Items.AddRange(New Object() {Me.ComboItem20, Me.ComboItem21, Me.ComboItem22})
        Me.sel2market2.Location = New System.Drawing.Point(96, 56)
        Me.sel2market2.Name = "sel2market2"
        Me.sel2market2.Size = New System.Drawing.Size(144, 23)
        Me.sel2market2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2market2.TabIndex = 537
        Me.ComboItem20.Text = "Win Market"
        Me.ComboItem21.Text = "Place Market"
        Me.ComboItem22.Text = "Extra Place Market"
        '
        'sel2on1
        '
        '
        '
        '
        Me.sel2on1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2on1.Checked = True
        Me.sel2on1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel2on1.CheckValue = "Y"
        Me.sel2on1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2on1.Enabled = False
        Me.sel2on1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2on1.Location = New System.Drawing.Point(11, 25)
        Me.sel2on1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel2on1.Name = "sel2on1"
        Me.sel2on1.Size = New System.Drawing.Size(52, 24)
        Me.sel2on1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2on1.TabIndex = 551
        Me.sel2on1.Text = "1"
        '
        'sel2odds2
        '
        '
        '
        '
        Me.sel2odds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel2odds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2odds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel2odds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2odds2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2odds2.Increment = 0.01R
        Me.sel2odds2.Location = New System.Drawing.Point(318, 56)
        Me.sel2odds2.MaxValue = 1000.0R
        Me.sel2odds2.MinValue = 1.01R
        Me.sel2odds2.Name = "sel2odds2"
        Me.sel2odds2.ShowUpDown = True
        Me.sel2odds2.Size = New System.Drawing.Size(74, 22)
        Me.sel2odds2.TabIndex = 536
        Me.sel2odds2.Value = 3.0R
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(70, 56)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(19, 24)
        Me.LabelX16.TabIndex = 538
        Me.LabelX16.Text = "IF"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX20
        '
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(399, 25)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(41, 24)
        Me.LabelX20.TabIndex = 555
        Me.LabelX20.Text = "AND"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2op1
        '
        Me.sel2op1.DisplayMember = "Text"
        Me.sel2op1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2op1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2op1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2op1.ForeColor = System.Drawing.Color.Black
        Me.sel2op1.FormattingEnabled = True
        Me.sel2op1.ItemHeight = 17
        Me.sel2op1.Items.AddRange(New Object() {Me.ComboItem23, Me.ComboItem24})
        Me.sel2op1.Location = New System.Drawing.Point(247, 25)
        Me.sel2op1.Name = "sel2op1"
        Me.sel2op1.Size = New System.Drawing.Size(64, 23)
        Me.sel2op1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2op1.TabIndex = 504
        Me.sel2op1.Text = "=>"
        Me.ComboItem23.Text = "=>"
        Me.ComboItem24.Text = "<"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.Location = New System.Drawing.Point(315, 1)
        Me.LabelX21.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(80, 20)
        Me.LabelX21.TabIndex = 532
        Me.LabelX21.Text = "Odds"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2on2
        '
        '
        '
        '
        Me.sel2on2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2on2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2on2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2on2.Location = New System.Drawing.Point(11, 56)
        Me.sel2on2.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel2on2.Name = "sel2on2"
        Me.sel2on2.Size = New System.Drawing.Size(52, 24)
        Me.sel2on2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2on2.TabIndex = 550
        Me.sel2on2.Text = "2"
        '
        'sel2op2
        '
        Me.sel2op2.DisplayMember = "Text"
        Me.sel2op2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2op2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2op2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2op2.ForeColor = System.Drawing.Color.Black
        Me.sel2op2.FormattingEnabled = True
        Me.sel2op2.ItemHeight = 17
        Me.sel2op2.Items.AddRange(New Object() {Me.ComboItem25, Me.ComboItem26})
        Me.sel2op2.Location = New System.Drawing.Point(247, 56)
        Me.sel2op2.Name = "sel2op2"
        Me.sel2op2.Size = New System.Drawing.Size(64, 23)
        Me.sel2op2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2op2.TabIndex = 535
        Me.sel2op2.Text = "=>"
        Me.ComboItem25.Text = "=>"
        Me.ComboItem26.Text = "<"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(244, 1)
        Me.LabelX22.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(70, 20)
        Me.LabelX22.TabIndex = 531
        Me.LabelX22.Text = "Operator"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX23
        '
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.ForeColor = System.Drawing.Color.Black
        Me.LabelX23.Location = New System.Drawing.Point(70, 25)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(19, 24)
        Me.LabelX23.TabIndex = 533
        Me.LabelX23.Text = "IF"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.Location = New System.Drawing.Point(93, 1)
        Me.LabelX24.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(150, 20)
        Me.LabelX24.TabIndex = 529
        Me.LabelX24.Text = "Market"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2market1
        '
        Me.sel2market1.DisplayMember = "Text"
        Me.sel2market1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2market1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2market1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2market1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2market1.FormattingEnabled = True
        Me.sel2market1.ItemHeight = 17
        Me.sel2market1.Items.AddRange(New Object() {Me.ComboItem30, Me.ComboItem31, Me.ComboItem32})
        Me.sel2market1.Location = New System.Drawing.Point(96, 25)
        Me.sel2market1.Name = "sel2market1"
        Me.sel2market1.Size = New System.Drawing.Size(144, 23)
        Me.sel2market1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2market1.TabIndex = 528
        Me.ComboItem30.Text = "Win Market"
        Me.ComboItem31.Text = "Place Market"
        Me.ComboItem32.Text = "Extra Place Market"
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX25.Location = New System.Drawing.Point(67, 1)
        Me.LabelX25.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(25, 20)
        Me.LabelX25.TabIndex = 559
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Location = New System.Drawing.Point(396, 1)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(47, 20)
        Me.LabelX26.TabIndex = 560
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.PanelEx32, 1, 1)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(83, 223)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 3
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(444, 78)
        Me.TableLayoutPanel36.TabIndex = 638
        '
        'PanelEx32
        '
        '
        '
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx32.Controls.Add(Me.TableLayoutPanel37)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(23, 7)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 636
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.ColumnCount = 1
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.sel2place3, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX68, 0, 0)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 2
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel37.TabIndex = 607
        '
        'sel2place3
        '
        Me.sel2place3.DisplayMember = "Text"
        Me.sel2place3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2place3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2place3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2place3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2place3.FormattingEnabled = True
        Me.sel2place3.ItemHeight = 17
        Me.sel2place3.Items.AddRange(New Object() {Me.ComboItem84, Me.ComboItem85, Me.ComboItem86})
        Me.sel2place3.Location = New System.Drawing.Point(3, 35)
        Me.sel2place3.Name = "sel2place3"
        Me.sel2place3.Size = New System.Drawing.Size(218, 23)
        Me.sel2place3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2place3.TabIndex = 559
        Me.ComboItem84.Text = "Win Market"
        Me.ComboItem85.Text = "Place Market"
        Me.ComboItem86.Text = "Extra Place Market"
        '
        'LabelX68
        '
        '
        '
        '
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX68.Location = New System.Drawing.Point(3, 3)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(218, 26)
        Me.LabelX68.TabIndex = 560
        Me.LabelX68.Text = "Place Dutch Stake Part in the :"
        Me.LabelX68.WordWrap = True
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 3
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.PanelEx2, 1, 1)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(583, 113)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 3
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel38.TabIndex = 639
        '
        'PanelEx2
        '
        '
        '
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 615
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.sel2place2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX11, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel3.TabIndex = 607
        '
        'sel2place2
        '
        Me.sel2place2.DisplayMember = "Text"
        Me.sel2place2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2place2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2place2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2place2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2place2.FormattingEnabled = True
        Me.sel2place2.ItemHeight = 17
        Me.sel2place2.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem7, Me.ComboItem8})
        Me.sel2place2.Location = New System.Drawing.Point(3, 35)
        Me.sel2place2.Name = "sel2place2"
        Me.sel2place2.Size = New System.Drawing.Size(218, 23)
        Me.sel2place2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2place2.TabIndex = 559
        Me.ComboItem6.Text = "Win Market"
        Me.ComboItem7.Text = "Place Market"
        Me.ComboItem8.Text = "Extra Place Market"
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(3, 3)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(218, 26)
        Me.LabelX11.TabIndex = 560
        Me.LabelX11.Text = "Place Dutch Stake Part in the :"
        Me.LabelX11.WordWrap = True
        '
        'LabelX82
        '
        '
        '
        '
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX82.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX82.Location = New System.Drawing.Point(3, 3)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(74, 84)
        Me.LabelX82.TabIndex = 566
        Me.LabelX82.Text = "IF"
        '
        'LabelX92
        '
        '
        '
        '
        Me.LabelX92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX92.Location = New System.Drawing.Point(3, 223)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(74, 78)
        Me.LabelX92.TabIndex = 632
        Me.LabelX92.Text = "ELSE"
        '
        'LabelX93
        '
        '
        '
        '
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX93.Location = New System.Drawing.Point(533, 3)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(44, 84)
        Me.LabelX93.TabIndex = 534
        Me.LabelX93.Text = "THEN "
        '
        'LabelX94
        '
        '
        '
        '
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX94.Location = New System.Drawing.Point(533, 113)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(44, 84)
        Me.LabelX94.TabIndex = 631
        Me.LabelX94.Text = "THEN "
        '
        'LabelX95
        '
        '
        '
        '
        Me.LabelX95.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX95.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX95.Location = New System.Drawing.Point(3, 113)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(74, 84)
        Me.LabelX95.TabIndex = 561
        Me.LabelX95.Text = "ELSE IF"
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel41.ColumnCount = 6
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX96, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2odds3, 4, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2market4, 2, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2on3, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2odds4, 4, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX97, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX98, 5, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2op3, 3, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX99, 4, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2on4, 0, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2op4, 3, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX100, 3, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX101, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX102, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.sel2market3, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX103, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX104, 5, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(83, 113)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 3
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(444, 84)
        Me.TableLayoutPanel41.TabIndex = 630
        '
        'LabelX96
        '
        Me.LabelX96.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX96.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX96.Location = New System.Drawing.Point(1, 1)
        Me.LabelX96.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.Size = New System.Drawing.Size(65, 20)
        Me.LabelX96.TabIndex = 554
        Me.LabelX96.Text = "Enabled"
        Me.LabelX96.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2odds3
        '
        '
        '
        '
        Me.sel2odds3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel2odds3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2odds3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel2odds3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2odds3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2odds3.Increment = 0.01R
        Me.sel2odds3.Location = New System.Drawing.Point(318, 25)
        Me.sel2odds3.MaxValue = 1000.0R
        Me.sel2odds3.MinValue = 1.01R
        Me.sel2odds3.Name = "sel2odds3"
        Me.sel2odds3.ShowUpDown = True
        Me.sel2odds3.Size = New System.Drawing.Size(74, 22)
        Me.sel2odds3.TabIndex = 506
        Me.sel2odds3.Value = 3.0R
        '
        'sel2market4
        '
        Me.sel2market4.DisplayMember = "Text"
        Me.sel2market4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2market4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2market4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2market4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2market4.FormattingEnabled = True
        Me.sel2market4.ItemHeight = 17
        Me.sel2market4.Items.AddRange(New Object() {Me.ComboItem100, Me.ComboItem101, Me.ComboItem102})
        Me.sel2market4.Location = New System.Drawing.Point(96, 56)
        Me.sel2market4.Name = "sel2market4"
        Me.sel2market4.Size = New System.Drawing.Size(144, 23)
        Me.sel2market4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2market4.TabIndex = 537
        Me.ComboItem100.Text = "Win Market"
        Me.ComboItem101.Text = "Place Market"
        Me.ComboItem102.Text = "Extra Place Market"
        '
        'sel2on3
        '
        '
        '
        '
        Me.sel2on3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2on3.Checked = True
        Me.sel2on3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sel2on3.CheckValue = "Y"
        Me.sel2on3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2on3.Enabled = False
        Me.sel2on3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2on3.Location = New System.Drawing.Point(11, 25)
        Me.sel2on3.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel2on3.Name = "sel2on3"
        Me.sel2on3.Size = New System.Drawing.Size(52, 24)
        Me.sel2on3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2on3.TabIndex = 551
        Me.sel2on3.Text = "1"
        '
        'sel2odds4
        '
        '
        '
        '
        Me.sel2odds4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sel2odds4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2odds4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sel2odds4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2odds4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2odds4.Increment = 0.01R
        Me.sel2odds4.Location = New System.Drawing.Point(318, 56)
        Me.sel2odds4.MaxValue = 1000.0R
        Me.sel2odds4.MinValue = 1.01R
        Me.sel2odds4.Name = "sel2odds4"
        Me.sel2odds4.ShowUpDown = True
        Me.sel2odds4.Size = New System.Drawing.Size(74, 22)
        Me.sel2odds4.TabIndex = 536
        Me.sel2odds4.Value = 3.0R
        '
        'LabelX97
        '
        '
        '
        '
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX97.ForeColor = System.Drawing.Color.Black
        Me.LabelX97.Location = New System.Drawing.Point(70, 56)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(19, 24)
        Me.LabelX97.TabIndex = 538
        Me.LabelX97.Text = "IF"
        Me.LabelX97.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX98
        '
        '
        '
        '
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX98.ForeColor = System.Drawing.Color.Black
        Me.LabelX98.Location = New System.Drawing.Point(399, 25)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(41, 24)
        Me.LabelX98.TabIndex = 555
        Me.LabelX98.Text = "AND"
        Me.LabelX98.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2op3
        '
        Me.sel2op3.DisplayMember = "Text"
        Me.sel2op3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2op3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2op3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2op3.ForeColor = System.Drawing.Color.Black
        Me.sel2op3.FormattingEnabled = True
        Me.sel2op3.ItemHeight = 17
        Me.sel2op3.Items.AddRange(New Object() {Me.ComboItem103, Me.ComboItem104})
        Me.sel2op3.Location = New System.Drawing.Point(247, 25)
        Me.sel2op3.Name = "sel2op3"
        Me.sel2op3.Size = New System.Drawing.Size(64, 23)
        Me.sel2op3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2op3.TabIndex = 504
        Me.sel2op3.Text = "=>"
        Me.ComboItem103.Text = "=>"
        Me.ComboItem104.Text = "<"
        '
        'LabelX99
        '
        Me.LabelX99.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX99.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX99.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX99.Location = New System.Drawing.Point(315, 1)
        Me.LabelX99.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(80, 20)
        Me.LabelX99.TabIndex = 532
        Me.LabelX99.Text = "Odds"
        Me.LabelX99.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2on4
        '
        '
        '
        '
        Me.sel2on4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sel2on4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2on4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2on4.Location = New System.Drawing.Point(11, 56)
        Me.sel2on4.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sel2on4.Name = "sel2on4"
        Me.sel2on4.Size = New System.Drawing.Size(52, 24)
        Me.sel2on4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2on4.TabIndex = 550
        Me.sel2on4.Text = "2"
        '
        'sel2op4
        '
        Me.sel2op4.DisplayMember = "Text"
        Me.sel2op4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2op4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2op4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2op4.ForeColor = System.Drawing.Color.Black
        Me.sel2op4.FormattingEnabled = True
        Me.sel2op4.ItemHeight = 17
        Me.sel2op4.Items.AddRange(New Object() {Me.ComboItem105, Me.ComboItem106})
        Me.sel2op4.Location = New System.Drawing.Point(247, 56)
        Me.sel2op4.Name = "sel2op4"
        Me.sel2op4.Size = New System.Drawing.Size(64, 23)
        Me.sel2op4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel2op4.TabIndex = 535
        Me.sel2op4.Text = "=>"
        Me.ComboItem105.Text = "=>"
        Me.ComboItem106.Text = "<"
        '
        'LabelX100
        '
        Me.LabelX100.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX100.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX100.Location = New System.Drawing.Point(244, 1)
        Me.LabelX100.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX100.Name = "LabelX100"
        Me.LabelX100.Size = New System.Drawing.Size(70, 20)
        Me.LabelX100.TabIndex = 531
        Me.LabelX100.Text = "Operator"
        Me.LabelX100.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX101
        '
        '
        '
        '
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX101.ForeColor = System.Drawing.Color.Black
        Me.LabelX101.Location = New System.Drawing.Point(70, 25)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(19, 24)
        Me.LabelX101.TabIndex = 533
        Me.LabelX101.Text = "IF"
        Me.LabelX101.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX102
        '
        Me.LabelX102.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX102.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX102.Location = New System.Drawing.Point(93, 1)
        Me.LabelX102.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(150, 20)
        Me.LabelX102.TabIndex = 529
        Me.LabelX102.Text = "Market"
        Me.LabelX102.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sel2market3
        '
        Me.sel2market3.DisplayMember = "Text"
        Me.sel2market3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel2market3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel2market3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel2market3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel2market3.FormattingEnabled = True
        Me.sel2market3.ItemHeight = 17
        Me.sel2market3.Items.AddRange(New Object() {Me.ComboItem107, Me.ComboItem108, Me.ComboItem109})
        Me.sel2market3.Location = New System.Drawing.Point(96, 25)
        Me.sel2market3.Name = "sel2market3"
        Me.sel2market3.Size = New System.Drawing.Size(144, 23)
        Me.sel2market3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    End Sub

End Class
