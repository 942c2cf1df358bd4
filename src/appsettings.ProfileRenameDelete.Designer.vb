Partial Class appsettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TableLayoutPanel8.Controls.Add(Me.LabelX16, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.TextBox1, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel9, 1, 4)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 6
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel8.TabIndex = 305
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(13, 149)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(338, 44)
        Me.LabelX16.TabIndex = 305
        Me.LabelX16.Text = "Enter a Unique New Profile Name Below :"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(13, 199)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(338, 26)
        Me.TextBox1.TabIndex = 305
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00001!))
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx11, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx12, 2, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(10, 251)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(344, 50)
        Me.TableLayoutPanel9.TabIndex = 306
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.ButtonX23)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx11.Size = New System.Drawing.Size(158, 44)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 650
        Me.PanelEx11.Text = "PanelEx11"
        '
        'ButtonX23
        '
        Me.ButtonX23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX23.BackColor = System.Drawing.Color.White
        Me.ButtonX23.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX23.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX23.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(156, 42)
        Me.ButtonX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX23.Symbol = ChrW(&HF00C)
        Me.ButtonX23.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX23.SymbolSize = 16.0!
        Me.ButtonX23.TabIndex = 362
        Me.ButtonX23.Text = "Create New Profile"
        Me.ButtonX23.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.ButtonX26)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(182, 3)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx12.Size = New System.Drawing.Size(159, 44)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 654
        Me.PanelEx12.Text = "PanelEx12"
        '
        'ButtonX26
        '
        Me.ButtonX26.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX26.BackColor = System.Drawing.Color.White
        Me.ButtonX26.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX26.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX26.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX26.Name = "ButtonX26"
        Me.ButtonX26.Size = New System.Drawing.Size(157, 42)
        Me.ButtonX26.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX26.Symbol = ChrW(&HF00D)
        Me.ButtonX26.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX26.SymbolSize = 16.0!
        Me.ButtonX26.TabIndex = 362
        Me.ButtonX26.Text = "Cancel"
        Me.ButtonX26.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Create New"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.TableLayoutPanel1)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel1.TabIndex = 306
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(13, 119)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(338, 74)
        Me.LabelX1.TabIndex = 305
        Me.LabelX1.Text = "This will rename the Highlighted Profile. Please Enter a Unique New Profile Name." &
    ""
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX1.WordWrap = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(13, 199)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(338, 26)
        Me.TextBox2.TabIndex = 305
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00001!))
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx7, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(10, 251)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(344, 50)
        Me.TableLayoutPanel3.TabIndex = 306
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.ButtonX2)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx5.Size = New System.Drawing.Size(158, 44)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 650
        Me.PanelEx5.Text = "PanelEx5"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.BackColor = System.Drawing.Color.White
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(156, 42)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = ChrW(&HF00C)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.SymbolSize = 16.0!
        Me.ButtonX2.TabIndex = 362
        Me.ButtonX2.Text = "Rename Profile"
        Me.ButtonX2.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.ButtonX3)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(182, 3)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx7.Size = New System.Drawing.Size(159, 44)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 654
        Me.PanelEx7.Text = "PanelEx7"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.BackColor = System.Drawing.Color.White
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(157, 42)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.Symbol = ChrW(&HF00D)
        Me.ButtonX3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX3.SymbolSize = 16.0!
        Me.ButtonX3.TabIndex = 362
        Me.ButtonX3.Text = "Cancel"
        Me.ButtonX3.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "Rename"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel9)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TableLayoutPanel14)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(364, 381)
        Me.Panel9.TabIndex = 0
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00001!))
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx8, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx9, 2, 0)
        Me.TableLayoutPanel14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(20, 141)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(324, 41)
        Me.TableLayoutPanel14.TabIndex = 3
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.ButtonX11)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx8.Size = New System.Drawing.Size(145, 35)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 642
        Me.PanelEx8.Text = "PanelEx8"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.BackColor = System.Drawing.Color.White
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(143, 33)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.Symbol = ChrW(&HF00C)
        Me.ButtonX11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX11.SymbolSize = 16.0!
        Me.ButtonX11.TabIndex = 362
        Me.ButtonX11.Text = "Yes"
        Me.ButtonX11.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.ButtonX13)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(174, 3)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx9.Size = New System.Drawing.Size(147, 35)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 646
        Me.PanelEx9.Text = "PanelEx9"
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.BackColor = System.Drawing.Color.White
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(145, 33)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.Symbol = ChrW(&HF00D)
        Me.ButtonX13.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX13.SymbolSize = 16.0!
        Me.ButtonX13.TabIndex = 362
        Me.ButtonX13.Text = "No"
        Me.ButtonX13.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(295, 61)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Are you absolutely sure you want to delete the highlighted profile ?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Delete"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx18, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx19, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx24, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx25, 1, 2)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(10, 54)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(196, 394)
        Me.TableLayoutPanel12.TabIndex = 629
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.ListBox1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 25)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(194, 368)
        Me.Panel4.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(194, 368)
        Me.ListBox1.TabIndex = 6
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel12.SetColumnSpan(Me.PanelEx18, 3)
        Me.PanelEx18.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(196, 25)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX32, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(196, 25)
        Me.TableLayoutPanel13.TabIndex = 137
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(0, 0)
        Me.LabelX32.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.PaddingLeft = 5
        Me.LabelX32.Size = New System.Drawing.Size(196, 25)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "All Available Profiles"
        Me.LabelX32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(1, 368)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 1
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(195, 25)
        Me.PanelEx24.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(1, 368)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx24.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 2
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(1, 393)
        Me.PanelEx25.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(194, 1)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx25.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 3
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(36, 6)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(540, 32)
        Me.LabelX4.TabIndex = 401
        Me.LabelX4.Text = "Manage Profiles on this tab. Each Profile has 8 lots of system settings saved in i" &
    "t. "
        Me.LabelX4.WordWrap = True
        '
        'SideNavPanel5
        '
        Me.SideNavPanel5.BackColor = System.Drawing.Color.White
        Me.SideNavPanel5.Controls.Add(Me.appsettingsbetdaq)
        Me.SideNavPanel5.Controls.Add(Me.TableLayoutPanel16)
        Me.SideNavPanel5.Controls.Add(Me.Label54)
        Me.SideNavPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel5.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel5.Name = "SideNavPanel5"
        Me.SideNavPanel5.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel5.TabIndex = 18
        Me.SideNavPanel5.Visible = False
        '
        'appsettingsbetdaq
        '
        Me.appsettingsbetdaq.ColumnCount = 3
        Me.appsettingsbetdaq.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.appsettingsbetdaq.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.appsettingsbetdaq.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.appsettingsbetdaq.Controls.Add(Me.Panel10, 1, 1)
        Me.appsettingsbetdaq.Controls.Add(Me.PanelEx32, 0, 0)
        Me.appsettingsbetdaq.Controls.Add(Me.PanelEx33, 0, 1)
        Me.appsettingsbetdaq.Controls.Add(Me.PanelEx34, 2, 1)
        Me.appsettingsbetdaq.Controls.Add(Me.PanelEx35, 1, 2)
        Me.appsettingsbetdaq.Location = New System.Drawing.Point(37, 244)
        Me.appsettingsbetdaq.Margin = New System.Windows.Forms.Padding(0)
        Me.appsettingsbetdaq.Name = "appsettingsbetdaq"
        Me.appsettingsbetdaq.RowCount = 3
        Me.appsettingsbetdaq.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.appsettingsbetdaq.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.appsettingsbetdaq.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.appsettingsbetdaq.Size = New System.Drawing.Size(517, 150)
        Me.appsettingsbetdaq.TabIndex = 651
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.LabelX11)
        Me.Panel10.Controls.Add(Me.ipboxbetdaq)
        Me.Panel10.Controls.Add(Me.LabelX12)
        Me.Panel10.Controls.Add(Me.portboxbetdaq)
        Me.Panel10.Controls.Add(Me.PanelEx21)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(1, 25)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(515, 124)
        Me.Panel10.TabIndex = 0
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(24, 7)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(87, 23)
        Me.LabelX11.TabIndex = 83
        Me.LabelX11.Text = "IP Address"
        Me.LabelX11.Visible = False
        '
        'ipboxbetdaq
        '
        Me.ipboxbetdaq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ipboxbetdaq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ipboxbetdaq.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipboxbetdaq.Location = New System.Drawing.Point(116, 7)
        Me.ipboxbetdaq.Margin = New System.Windows.Forms.Padding(2)
        Me.ipboxbetdaq.Name = "ipboxbetdaq"
        Me.ipboxbetdaq.Size = New System.Drawing.Size(172, 25)
        Me.ipboxbetdaq.TabIndex = 57
        Me.ipboxbetdaq.Visible = False
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(12, 48)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(88, 23)
        Me.LabelX12.TabIndex = 84
        Me.LabelX12.Text = "Port Number"
        '
        'portboxbetdaq
        '
        Me.portboxbetdaq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.portboxbetdaq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.portboxbetdaq.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portboxbetdaq.Location = New System.Drawing.Point(116, 50)
        Me.portboxbetdaq.Margin = New System.Windows.Forms.Padding(2)
        Me.portboxbetdaq.Name = "portboxbetdaq"
        Me.portboxbetdaq.Size = New System.Drawing.Size(172, 25)
        Me.portboxbetdaq.TabIndex = 56
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.ButtonX9)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Location = New System.Drawing.Point(321, 41)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx21.Size = New System.Drawing.Size(180, 41)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx21.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 638
        Me.PanelEx21.Text = "PanelEx21"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.BackColor = System.Drawing.Color.White
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(178, 39)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.Symbol = ChrW(&HF137)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSize = 16.0!
        Me.ButtonX9.TabIndex = 362
        Me.ButtonX9.Text = "Enter Default Settings"
        Me.ButtonX9.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.appsettingsbetdaq.SetColumnSpan(Me.PanelEx32, 3)
        Me.PanelEx32.Controls.Add(Me.TableLayoutPanel20)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx32.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx32.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 0
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX14, 0, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(517, 25)
        Me.TableLayoutPanel20.TabIndex = 137
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(0, 0)
        Me.LabelX14.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.PaddingLeft = 5
        Me.LabelX14.Size = New System.Drawing.Size(517, 25)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "Advanced Gruss Betting Assistant for <b>BETDAQ</b> Connection Settings"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx33.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(1, 124)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx33.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx33.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 1
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx34.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(1, 124)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx34.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx34.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 2
        '
        'PanelEx35
        '
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(1, 149)
        Me.PanelEx35.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx35.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx35.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 3
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Panel7, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx28, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx29, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx30, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx31, 1, 2)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(37, 81)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 3
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))

    End Sub

End Class
