Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.usermaxextra.ShowUpDown = True
        Me.usermaxextra.Size = New System.Drawing.Size(191, 25)
        Me.usermaxextra.TabIndex = 516
        Me.usermaxextra.Value = 1000.0R
        '
        'usermaxplace
        '
        '
        '
        '
        Me.usermaxplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usermaxplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usermaxplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usermaxplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usermaxplace.Increment = 0.01R
        Me.usermaxplace.Location = New System.Drawing.Point(318, 71)
        Me.usermaxplace.Margin = New System.Windows.Forms.Padding(5)
        Me.usermaxplace.MaxValue = 1000.0R
        Me.usermaxplace.MinValue = 1.0R
        Me.usermaxplace.Name = "usermaxplace"
        Me.usermaxplace.ShowUpDown = True
        Me.usermaxplace.Size = New System.Drawing.Size(191, 25)
        Me.usermaxplace.TabIndex = 516
        Me.usermaxplace.Value = 1000.0R
        '
        'usermaxwin
        '
        '
        '
        '
        Me.usermaxwin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.usermaxwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usermaxwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usermaxwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usermaxwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usermaxwin.Increment = 0.01R
        Me.usermaxwin.Location = New System.Drawing.Point(318, 32)
        Me.usermaxwin.Margin = New System.Windows.Forms.Padding(5)
        Me.usermaxwin.MaxValue = 1000.0R
        Me.usermaxwin.MinValue = 1.0R
        Me.usermaxwin.Name = "usermaxwin"
        Me.usermaxwin.ShowUpDown = True
        Me.usermaxwin.Size = New System.Drawing.Size(191, 25)
        Me.usermaxwin.TabIndex = 515
        Me.usermaxwin.Value = 1000.0R
        '
        'userminwin
        '
        '
        '
        '
        Me.userminwin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.userminwin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userminwin.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userminwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userminwin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userminwin.Increment = 0.01R
        Me.userminwin.Location = New System.Drawing.Point(117, 32)
        Me.userminwin.Margin = New System.Windows.Forms.Padding(5)
        Me.userminwin.MaxValue = 1000.0R
        Me.userminwin.MinValue = 1.0R
        Me.userminwin.Name = "userminwin"
        Me.userminwin.ShowUpDown = True
        Me.userminwin.Size = New System.Drawing.Size(190, 25)
        Me.userminwin.TabIndex = 516
        Me.userminwin.Value = 1.0R
        '
        'userminextra
        '
        '
        '
        '
        Me.userminextra.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userminextra.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userminextra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userminextra.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userminextra.Increment = 0.01R
        Me.userminextra.Location = New System.Drawing.Point(117, 110)
        Me.userminextra.Margin = New System.Windows.Forms.Padding(5)
        Me.userminextra.MaxValue = 1000.0R
        Me.userminextra.MinValue = 1.0R
        Me.userminextra.Name = "userminextra"
        Me.userminextra.ShowUpDown = True
        Me.userminextra.Size = New System.Drawing.Size(190, 25)
        Me.userminextra.TabIndex = 516
        Me.userminextra.Value = 1.0R
        '
        'userminplace
        '
        '
        '
        '
        Me.userminplace.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userminplace.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userminplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userminplace.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userminplace.Increment = 0.01R
        Me.userminplace.Location = New System.Drawing.Point(117, 71)
        Me.userminplace.Margin = New System.Windows.Forms.Padding(5)
        Me.userminplace.MaxValue = 1000.0R
        Me.userminplace.MinValue = 1.0R
        Me.userminplace.Name = "userminplace"
        Me.userminplace.ShowUpDown = True
        Me.userminplace.Size = New System.Drawing.Size(190, 25)
        Me.userminplace.TabIndex = 516
        Me.userminplace.Value = 1.0R
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.ForeColor = System.Drawing.Color.Black
        Me.LabelX30.Location = New System.Drawing.Point(1, 1)
        Me.LabelX30.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(110, 25)
        Me.LabelX30.TabIndex = 515
        Me.LabelX30.Text = "Market"
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.ForeColor = System.Drawing.Color.Black
        Me.LabelX28.Location = New System.Drawing.Point(313, 1)
        Me.LabelX28.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(201, 25)
        Me.LabelX28.TabIndex = 513
        Me.LabelX28.Text = "Upper Odds <="
        Me.LabelX28.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.Black
        Me.LabelX26.Location = New System.Drawing.Point(112, 1)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(200, 25)
        Me.LabelX26.TabIndex = 512
        Me.LabelX26.Text = "Lower Odds =>"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(4, 30)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(104, 32)
        Me.LabelX31.TabIndex = 516
        Me.LabelX31.Text = "Win"
        Me.LabelX31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX32
        '
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(4, 69)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(104, 32)
        Me.LabelX32.TabIndex = 517
        Me.LabelX32.Text = "Place"
        Me.LabelX32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX33
        '
        '
        '
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.Location = New System.Drawing.Point(4, 108)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(104, 32)
        Me.LabelX33.TabIndex = 518
        Me.LabelX33.Text = "Extra Place"
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx103
        '
        Me.PanelEx103.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx103.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel52.SetColumnSpan(Me.PanelEx103, 3)
        Me.PanelEx103.Controls.Add(Me.LabelX65)
        Me.PanelEx103.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx103.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx103.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx103.Name = "PanelEx103"
        Me.PanelEx103.Size = New System.Drawing.Size(517, 25)
        '
        '
        '
        Me.PanelEx103.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx103.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx103.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx103.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx103.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx103.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx103.Style.GradientAngle = 90
        Me.PanelEx103.TabIndex = 0
        '
        'LabelX65
        '
        '
        '
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX65.ForeColor = System.Drawing.Color.White
        Me.LabelX65.Location = New System.Drawing.Point(0, 0)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.PaddingLeft = 5
        Me.LabelX65.Size = New System.Drawing.Size(517, 25)
        Me.LabelX65.TabIndex = 0
        Me.LabelX65.Text = "Odds Ranges for the Selection"
        '
        'PanelEx104
        '
        Me.PanelEx104.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx104.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx104.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx104.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx104.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx104.Name = "PanelEx104"
        Me.PanelEx104.Size = New System.Drawing.Size(1, 144)
        '
        '
        '
        Me.PanelEx104.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx104.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx104.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx104.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx104.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx104.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx104.Style.GradientAngle = 90
        Me.PanelEx104.TabIndex = 1
        '
        'PanelEx105
        '
        Me.PanelEx105.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx105.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx105.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx105.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx105.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx105.Name = "PanelEx105"
        Me.PanelEx105.Size = New System.Drawing.Size(1, 144)
        '
        '
        '
        Me.PanelEx105.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx105.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx105.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx105.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx105.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx105.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx105.Style.GradientAngle = 90
        Me.PanelEx105.TabIndex = 2
        '
        'PanelEx106
        '
        Me.PanelEx106.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx106.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx106.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx106.Location = New System.Drawing.Point(1, 169)
        Me.PanelEx106.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx106.Name = "PanelEx106"
        Me.PanelEx106.Size = New System.Drawing.Size(515, 1)
        '
        '
        '
        Me.PanelEx106.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx106.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx106.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx106.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx106.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx106.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx106.Style.GradientAngle = 90
        Me.PanelEx106.TabIndex = 3
        '
        'SuperTabItem11
        '
        Me.SuperTabItem11.AttachedControl = Me.SuperTabControlPanel10
        Me.SuperTabItem11.GlobalItem = False
        Me.SuperTabItem11.Name = "SuperTabItem11"
        Me.SuperTabItem11.Symbol = "58314"
        Me.SuperTabItem11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem11.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem11.SymbolSize = 14.0!
        Me.SuperTabItem11.Text = "Odds"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.PanelEx56)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(0, 238)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(553, 50)
        Me.Panel28.TabIndex = 544
        '
        'PanelEx56
        '
        Me.PanelEx56.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx56.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx56.Controls.Add(Me.ButtonX9)
        Me.PanelEx56.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx56.Location = New System.Drawing.Point(152, 7)
        Me.PanelEx56.Name = "PanelEx56"
        Me.PanelEx56.Size = New System.Drawing.Size(248, 38)
        '
        '
        '
        Me.PanelEx56.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx56.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx56.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx56.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx56.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx56.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx56.Style.GradientAngle = 90
        Me.PanelEx56.TabIndex = 511
        Me.PanelEx56.Text = "PanelEx56"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Image = CType(resources.GetObject("ButtonX9.Image"), System.Drawing.Image)
        Me.ButtonX9.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(248, 38)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.Symbol = ChrW(&HF0C7)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSize = 16.0!
        Me.ButtonX9.TabIndex = 13
        Me.ButtonX9.Text = "Confirm Changes"
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel14.SetColumnSpan(Me.PanelEx26, 3)
        Me.PanelEx26.Controls.Add(Me.TableLayoutPanel15)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx26.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx26.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Size = New System.Drawing.Size(555, 25)
        '
        '
        '
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 0
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.LabelX2, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(555, 25)
        Me.TableLayoutPanel15.TabIndex = 137
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(0, 0)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.PaddingLeft = 5
        Me.LabelX2.Size = New System.Drawing.Size(555, 25)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Conditions"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx31.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx31.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Size = New System.Drawing.Size(1, 288)
        '
        '
        '
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx31.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx31.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 1
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(554, 25)
        Me.PanelEx32.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(1, 288)
        '
        '
        '
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx32.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx32.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 2
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(1, 313)
        Me.PanelEx33.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(553, 1)
        '
        '
        '
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx33.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx33.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 3
        '
        'selectionsingle2
        '
        Me.selectionsingle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        '
        '
        Me.selectionsingle2.Border.Class = "TextBoxBorder"
        Me.selectionsingle2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.selectionsingle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectionsingle2.Location = New System.Drawing.Point(415, 78)
        Me.selectionsingle2.Margin = New System.Windows.Forms.Padding(3, 12, 3, 3)
        Me.selectionsingle2.Name = "selectionsingle2"
        Me.selectionsingle2.PreventEnterBeep = True
        Me.selectionsingle2.Size = New System.Drawing.Size(326, 25)
        Me.selectionsingle2.TabIndex = 516
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(141, 28)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(702, 43)
        Me.LabelX8.TabIndex = 513
        Me.LabelX8.Text = "These are the selections that YOU the user has entered and <b>DOES</b> require add" &
    "itional criteria to be met. "
        Me.LabelX8.WordWrap = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx4, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx5, 1, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 79)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(386, 507)
        Me.TableLayoutPanel1.TabIndex = 512
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.TableLayoutPanel48)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(1, 25)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(384, 481)
        Me.Panel9.TabIndex = 0
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.ColumnCount = 1
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.PanelEx185, 0, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.conditionsgrid, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.PanelEx90, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.PanelEx186, 0, 3)
        Me.TableLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 4
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(384, 481)
        Me.TableLayoutPanel48.TabIndex = 550
        '
        'PanelEx185
        '
        Me.PanelEx185.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx185.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx185.Controls.Add(Me.TableLayoutPanel102)
        Me.PanelEx185.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx185.Location = New System.Drawing.Point(0, 406)
        Me.PanelEx185.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx185.Name = "PanelEx185"
        Me.PanelEx185.Size = New System.Drawing.Size(384, 25)
        '
        '
        '
        Me.PanelEx185.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx185.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx185.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx185.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx185.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx185.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx185.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx185.Style.GradientAngle = 90
        Me.PanelEx185.TabIndex = 550
        '
        'TableLayoutPanel102
        '
        Me.TableLayoutPanel102.ColumnCount = 4
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel102.Controls.Add(Me.LabelX130, 1, 0)
        Me.TableLayoutPanel102.Controls.Add(Me.userconditionstotal, 2, 0)
        Me.TableLayoutPanel102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel102.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel102.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel102.Name = "TableLayoutPanel102"
        Me.TableLayoutPanel102.RowCount = 1
        Me.TableLayoutPanel102.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel102.Size = New System.Drawing.Size(384, 25)
        Me.TableLayoutPanel102.TabIndex = 11
        '
        'LabelX130
        '
        '
        '
        '
        Me.LabelX130.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX130.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX130.ForeColor = System.Drawing.Color.Black
        Me.LabelX130.Location = New System.Drawing.Point(149, 0)
        Me.LabelX130.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX130.Name = "LabelX130"
        Me.LabelX130.PaddingLeft = 3
        Me.LabelX130.Size = New System.Drawing.Size(160, 25)
        Me.LabelX130.TabIndex = 8
        Me.LabelX130.Text = "Total Selections :"
        '
        'userconditionstotal
        '
        '
        '
        '
        Me.userconditionstotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userconditionstotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userconditionstotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userconditionstotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.userconditionstotal.Location = New System.Drawing.Point(309, 0)
        Me.userconditionstotal.Margin = New System.Windows.Forms.Padding(0)
        Me.userconditionstotal.Name = "userconditionstotal"
        Me.userconditionstotal.Size = New System.Drawing.Size(70, 25)
        Me.userconditionstotal.TabIndex = 9
        Me.userconditionstotal.Text = "0"
        '
        'conditionsgrid
        '
        Me.conditionsgrid.AllowUserToAddRows = False
        Me.conditionsgrid.AllowUserToDeleteRows = False
        Me.conditionsgrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.conditionsgrid.BackgroundColor = System.Drawing.Color.White
        Me.conditionsgrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.conditionsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.conditionsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.conditionsgrid.DefaultCellStyle = DataGridViewCellStyle32
        Me.conditionsgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.conditionsgrid.EnableHeadersVisualStyles = False
        Me.conditionsgrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.conditionsgrid.Location = New System.Drawing.Point(0, 55)
        Me.conditionsgrid.Margin = New System.Windows.Forms.Padding(0)
        Me.conditionsgrid.MultiSelect = False
        Me.conditionsgrid.Name = "conditionsgrid"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.conditionsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.conditionsgrid.RowHeadersVisible = False
        Me.conditionsgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.conditionsgrid.Size = New System.Drawing.Size(384, 351)
        Me.conditionsgrid.TabIndex = 543
        '
        'PanelEx90
        '
        Me.PanelEx90.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx90.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx90.Controls.Add(Me.LabelX43)
        Me.PanelEx90.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx90.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx90.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx90.Name = "PanelEx90"
        Me.PanelEx90.Size = New System.Drawing.Size(384, 55)
        '
        '
        '
        Me.PanelEx90.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx90.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx90.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx90.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx90.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx90.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx90.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx90.Style.GradientAngle = 90
        Me.PanelEx90.TabIndex = 549
        '
        'LabelX43
        '
        '
        '
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX43.ForeColor = System.Drawing.Color.Black
        Me.LabelX43.Location = New System.Drawing.Point(0, 0)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.PaddingBottom = 5
        Me.LabelX43.PaddingLeft = 5
        Me.LabelX43.PaddingRight = 5
        Me.LabelX43.PaddingTop = 5
        Me.LabelX43.Size = New System.Drawing.Size(384, 55)
        Me.LabelX43.TabIndex = 547
        Me.LabelX43.Text = "At default all selections are added with Min Odds of 1 and Max Odds of 1000. Edit" &
    " the odds directly in this grid. These bespoke odds are in addition to any other" &
    " odds/criteria already set. "
        Me.LabelX43.WordWrap = True
        '
        'PanelEx186
        '
        Me.PanelEx186.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx186.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx186.Controls.Add(Me.PanelEx87)
        Me.PanelEx186.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx186.Location = New System.Drawing.Point(0, 431)
        Me.PanelEx186.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx186.Name = "PanelEx186"
        Me.PanelEx186.Size = New System.Drawing.Size(384, 50)
        '
        '
        '
        Me.PanelEx186.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx186.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx186.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx186.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx186.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx186.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx186.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx186.Style.GradientAngle = 90
        Me.PanelEx186.TabIndex = 551
        '
        'PanelEx87
        '
        Me.PanelEx87.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx87.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx87.Controls.Add(Me.ButtonX12)
        Me.PanelEx87.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx87.Location = New System.Drawing.Point(62, 7)
        Me.PanelEx87.Name = "PanelEx87"
        Me.PanelEx87.Size = New System.Drawing.Size(261, 38)
        '
        '
        '
        Me.PanelEx87.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx87.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx87.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx87.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx87.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx87.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx87.Style.GradientAngle = 90
        Me.PanelEx87.TabIndex = 546
        Me.PanelEx87.Text = "PanelEx87"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX12.Image = CType(resources.GetObject("ButtonX12.Image"), System.Drawing.Image)
        Me.ButtonX12.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(261, 38)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.Symbol = ChrW(&HF0C7)
        Me.ButtonX12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX12.SymbolSize = 16.0!
        Me.ButtonX12.TabIndex = 13
        Me.ButtonX12.Text = "Confirm any Odds Range Changes"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel1.SetColumnSpan(Me.PanelEx2, 3)
        Me.PanelEx2.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(386, 25)
        '
        '
        '
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LabelX7, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonX2, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(386, 25)
        Me.TableLayoutPanel2.TabIndex = 137
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(0, 0)
        Me.LabelX7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.PaddingLeft = 5
        Me.LabelX7.Size = New System.Drawing.Size(316, 25)
        Me.LabelX7.TabIndex = 0
        Me.LabelX7.Text = "Selection List With Conditions"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(316, 0)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(70, 25)
        Me.ButtonX2.Symbol = ChrW(&HF014)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.SymbolSize = 14.0!
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "Clear"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(1, 481)
        '
        '
        '
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 1
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(385, 25)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(1, 481)
        '
        '
        '
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.PanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 2
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(1, 506)
    End Sub
End Class
