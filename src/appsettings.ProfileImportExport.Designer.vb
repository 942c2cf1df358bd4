Partial Class appsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'ButtonX21
        '
        Me.ButtonX21.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX21.Symbol = "58824"
        Me.ButtonX21.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX21.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX21.SymbolSize = 16.0!
        Me.ButtonX21.TabIndex = 362
        Me.ButtonX21.Text = "Export Selected Profile"
        Me.ButtonX21.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx56
        '
        Me.PanelEx56.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx56.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx56.Controls.Add(Me.ButtonX22)
        Me.PanelEx56.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx56.Location = New System.Drawing.Point(33, 275)
        Me.PanelEx56.Name = "PanelEx56"
        Me.PanelEx56.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx56.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx56.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx56.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx56.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx56.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx56.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx56.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx56.Style.GradientAngle = 90
        Me.PanelEx56.TabIndex = 642
        Me.PanelEx56.Text = "PanelEx56"
        '
        'ButtonX22
        '
        Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX22.BackColor = System.Drawing.Color.White
        Me.ButtonX22.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX22.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX22.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX22.Symbol = "57941"
        Me.ButtonX22.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX22.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX22.SymbolSize = 16.0!
        Me.ButtonX22.TabIndex = 362
        Me.ButtonX22.Text = "Import Profile"
        Me.ButtonX22.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx10.Controls.Add(Me.ButtonX6)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(33, 171)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx10.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 642
        Me.PanelEx10.Text = "PanelEx10"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.BackColor = System.Drawing.Color.White
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX6.Symbol = ChrW(&HF079)
        Me.ButtonX6.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX6.SymbolSize = 16.0!
        Me.ButtonX6.TabIndex = 362
        Me.ButtonX6.Text = "Rename Selected Profile"
        Me.ButtonX6.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx4.Controls.Add(Me.ButtonX12)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(33, 67)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx4.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 638
        Me.PanelEx4.Text = "PanelEx4"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.BackColor = System.Drawing.Color.White
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX12.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX12.Symbol = ChrW(&HF0C7)
        Me.ButtonX12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX12.SymbolSize = 16.0!
        Me.ButtonX12.TabIndex = 362
        Me.ButtonX12.Text = "Create Blank New Profile"
        Me.ButtonX12.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx2.Controls.Add(Me.ButtonX24)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(33, 15)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx2.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 634
        Me.PanelEx2.Text = "PanelEx2"
        '
        'ButtonX24
        '
        Me.ButtonX24.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX24.BackColor = System.Drawing.Color.White
        Me.ButtonX24.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX24.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX24.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX24.Name = "ButtonX24"
        Me.ButtonX24.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX24.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX24.Symbol = ChrW(&HF0EC)
        Me.ButtonX24.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX24.SymbolSize = 16.0!
        Me.ButtonX24.TabIndex = 362
        Me.ButtonX24.Text = "Switch to Selected Profile"
        Me.ButtonX24.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx6.Controls.Add(Me.ButtonX15)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(33, 223)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx6.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 642
        Me.PanelEx6.Text = "PanelEx6"
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.BackColor = System.Drawing.Color.White
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX15.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX15.Symbol = ChrW(&HF014)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSize = 16.0!
        Me.ButtonX15.TabIndex = 362
        Me.ButtonX15.Text = "Delete Selected Profile"
        Me.ButtonX15.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx42
        '
        Me.PanelEx42.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx42.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx42.Controls.Add(Me.ButtonX18)
        Me.PanelEx42.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx42.Location = New System.Drawing.Point(33, 119)
        Me.PanelEx42.Name = "PanelEx42"
        Me.PanelEx42.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx42.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx42.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx42.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx42.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx42.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx42.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx42.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx42.Style.GradientAngle = 90
        Me.PanelEx42.TabIndex = 643
        Me.PanelEx42.Text = "PanelEx42"
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.BackColor = System.Drawing.Color.White
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX18.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(296, 32)
        Me.ButtonX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX18.Symbol = ChrW(&HF0C5)
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 16.0!
        Me.ButtonX18.TabIndex = 362
        Me.ButtonX18.Text = "Duplicate Selected Profile"
        Me.ButtonX18.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Main"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.TableLayoutPanel36)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel7.TabIndex = 3
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX40, 1, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.PanelEx61, 1, 10)
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX37, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.PanelEx60, 1, 8)
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX36, 1, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.PanelEx62, 1, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.TextBox3, 1, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX33, 1, 2)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 11
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel36.TabIndex = 305
        '
        'LabelX40
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.Location = New System.Drawing.Point(13, 164)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(338, 19)
        Me.LabelX40.TabIndex = 632
        Me.LabelX40.Text = "Create NEW Profile ?"
        Me.LabelX40.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX40.WordWrap = True
        '
        'PanelEx61
        '
        Me.PanelEx61.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx61.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx61.Controls.Add(Me.ButtonX29)
        Me.PanelEx61.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx61.Location = New System.Drawing.Point(13, 344)
        Me.PanelEx61.Name = "PanelEx61"
        Me.PanelEx61.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx61.Size = New System.Drawing.Size(338, 34)
        Me.PanelEx61.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx61.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx61.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx61.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx61.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx61.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx61.Style.GradientAngle = 90
        Me.PanelEx61.TabIndex = 654
        Me.PanelEx61.Text = "PanelEx61"
        '
        'ButtonX29
        '
        Me.ButtonX29.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX29.BackColor = System.Drawing.Color.White
        Me.ButtonX29.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX29.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX29.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX29.Name = "ButtonX29"
        Me.ButtonX29.Size = New System.Drawing.Size(336, 32)
        Me.ButtonX29.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX29.Symbol = ChrW(&HF00D)
        Me.ButtonX29.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX29.SymbolSize = 16.0!
        Me.ButtonX29.TabIndex = 362
        Me.ButtonX29.Text = "Cancel"
        Me.ButtonX29.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'LabelX37
        '
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX37.Location = New System.Drawing.Point(13, 9)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(338, 19)
        Me.LabelX37.TabIndex = 631
        Me.LabelX37.Text = "Overwrite Highlighted Profile Settings ?"
        Me.LabelX37.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX37.WordWrap = True
        '
        'PanelEx60
        '
        Me.PanelEx60.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx60.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx60.Controls.Add(Me.ButtonX28)
        Me.PanelEx60.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx60.Location = New System.Drawing.Point(13, 284)
        Me.PanelEx60.Name = "PanelEx60"
        Me.PanelEx60.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx60.Size = New System.Drawing.Size(338, 34)
        Me.PanelEx60.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx60.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx60.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx60.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx60.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx60.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx60.Style.GradientAngle = 90
        Me.PanelEx60.TabIndex = 650
        Me.PanelEx60.Text = "PanelEx60"
        '
        'ButtonX28
        '
        Me.ButtonX28.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX28.BackColor = System.Drawing.Color.White
        Me.ButtonX28.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX28.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX28.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX28.Name = "ButtonX28"
        Me.ButtonX28.Size = New System.Drawing.Size(336, 32)
        Me.ButtonX28.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX28.Symbol = ChrW(&HF01B)
        Me.ButtonX28.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX28.SymbolSize = 16.0!
        Me.ButtonX28.TabIndex = 362
        Me.ButtonX28.Text = "Import Profile into NEW Profile"
        Me.ButtonX28.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'LabelX36
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX36.Location = New System.Drawing.Point(13, 189)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(338, 54)
        Me.LabelX36.TabIndex = 631
        Me.LabelX36.Text = "This will Import the Profile and System Settings to a NEW Profile. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a Unique New Profile" & _
    " Name Below :"
        Me.LabelX36.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX36.WordWrap = True
        '
        'PanelEx62
        '
        Me.PanelEx62.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx62.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx62.Controls.Add(Me.ButtonX30)
        Me.PanelEx62.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx62.Location = New System.Drawing.Point(13, 104)
        Me.PanelEx62.Name = "PanelEx62"
        Me.PanelEx62.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx62.Size = New System.Drawing.Size(338, 34)
        Me.PanelEx62.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx62.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx62.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx62.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx62.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx62.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx62.Style.GradientAngle = 90
        Me.PanelEx62.TabIndex = 654
        '
        'ButtonX30
        '
        Me.ButtonX30.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX30.BackColor = System.Drawing.Color.White
        Me.ButtonX30.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX30.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX30.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX30.Name = "ButtonX30"
        Me.ButtonX30.Size = New System.Drawing.Size(336, 32)
        Me.ButtonX30.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX30.Symbol = ChrW(&HF01B)
        Me.ButtonX30.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX30.SymbolSize = 16.0!
        Me.ButtonX30.TabIndex = 362
        Me.ButtonX30.Text = "Import Profile and Overwrite Current Settings"
        Me.ButtonX30.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(13, 249)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(338, 26)
        Me.TextBox3.TabIndex = 305
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.Location = New System.Drawing.Point(13, 34)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(338, 64)
        Me.LabelX33.TabIndex = 307
        Me.LabelX33.Text = "This will Import the Profile and System Settings to the Highlighted Profile. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Any previous Settings will be l" & _
    "ost. "
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX33.WordWrap = True
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Text = "Import"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.TableLayoutPanel33)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel6.TabIndex = 2
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.LabelX27, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel35, 1, 3)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 5
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel33.TabIndex = 306
        '
        'LabelX27
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(13, 84)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(338, 144)
        Me.LabelX27.TabIndex = 305
        Me.LabelX27.Text = "This will Export the Highlighted Profile including all 8 Systems, to a file with e" & _
    "xtension .PROF. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This file can then be i" & _
    "mported into another Instance of LANTAVAN. "
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX27.WordWrap = True
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 3
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.99999!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.00001!))
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx57, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx59, 2, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(10, 251)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(344, 50)
        Me.TableLayoutPanel35.TabIndex = 306
        '
        'PanelEx57
        '
        Me.PanelEx57.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx57.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx57.Controls.Add(Me.ButtonX25)
        Me.PanelEx57.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx57.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx57.Name = "PanelEx57"
        Me.PanelEx57.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx57.Size = New System.Drawing.Size(224, 44)
        Me.PanelEx57.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx57.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx57.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx57.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx57.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx57.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx57.Style.GradientAngle = 90
        Me.PanelEx57.TabIndex = 650
        Me.PanelEx57.Text = "PanelEx57"
        '
        'ButtonX25
        '
        Me.ButtonX25.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX25.BackColor = System.Drawing.Color.White
        Me.ButtonX25.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX25.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX25.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX25.Name = "ButtonX25"
        Me.ButtonX25.Size = New System.Drawing.Size(222, 42)
        Me.ButtonX25.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX25.Symbol = ChrW(&HF0C7)
        Me.ButtonX25.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX25.SymbolSize = 16.0!
        Me.ButtonX25.TabIndex = 362
        Me.ButtonX25.Text = "Export Selected Profile"
        Me.ButtonX25.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx59
        '
        Me.PanelEx59.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx59.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx59.Controls.Add(Me.ButtonX27)
        Me.PanelEx59.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx59.Location = New System.Drawing.Point(248, 3)
        Me.PanelEx59.Name = "PanelEx59"
        Me.PanelEx59.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx59.Size = New System.Drawing.Size(93, 44)
        Me.PanelEx59.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx59.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx59.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx59.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx59.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx59.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx59.Style.GradientAngle = 90
        Me.PanelEx59.TabIndex = 654
        Me.PanelEx59.Text = "PanelEx59"
        '
        'ButtonX27
        '
        Me.ButtonX27.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX27.BackColor = System.Drawing.Color.White
        Me.ButtonX27.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX27.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX27.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX27.Name = "ButtonX27"
        Me.ButtonX27.Size = New System.Drawing.Size(91, 42)
        Me.ButtonX27.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX27.Symbol = ChrW(&HF00D)
        Me.ButtonX27.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX27.SymbolSize = 16.0!
        Me.ButtonX27.TabIndex = 362
        Me.ButtonX27.Text = "Cancel"
        Me.ButtonX27.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Text = "Export"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.TableLayoutPanel24)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 3
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX23, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.duplicatename, 1, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.TableLayoutPanel25, 1, 4)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 6
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel24.TabIndex = 306
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.Location = New System.Drawing.Point(13, 139)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(338, 54)
        Me.LabelX23.TabIndex = 305
        Me.LabelX23.Text = "This will duplicate the Highlighted Profile. Please Enter a Unique New Profile Na" & _
    "me."
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX23.WordWrap = True
        '
        'duplicatename
        '
        Me.duplicatename.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.duplicatename.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.duplicatename.Dock = System.Windows.Forms.DockStyle.Fill
        Me.duplicatename.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duplicatename.Location = New System.Drawing.Point(13, 199)
        Me.duplicatename.Name = "duplicatename"
        Me.duplicatename.Size = New System.Drawing.Size(338, 26)
        Me.duplicatename.TabIndex = 305
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 3
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.99999!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.00001!))
        Me.TableLayoutPanel25.Controls.Add(Me.PanelEx40, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.PanelEx41, 2, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(10, 251)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(344, 50)
        Me.TableLayoutPanel25.TabIndex = 306
        '
        'PanelEx40
        '
        Me.PanelEx40.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx40.Controls.Add(Me.ButtonX16)
        Me.PanelEx40.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx40.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx40.Name = "PanelEx40"
        Me.PanelEx40.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx40.Size = New System.Drawing.Size(224, 44)
        Me.PanelEx40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx40.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx40.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx40.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx40.Style.GradientAngle = 90
        Me.PanelEx40.TabIndex = 650
        Me.PanelEx40.Text = "PanelEx40"
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.BackColor = System.Drawing.Color.White
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX16.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(222, 42)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX16.Symbol = ChrW(&HF00C)
        Me.ButtonX16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX16.SymbolSize = 16.0!
        Me.ButtonX16.TabIndex = 362
        Me.ButtonX16.Text = "Duplicate Selected Profile"
        Me.ButtonX16.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx41
        '
        Me.PanelEx41.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx41.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx41.Controls.Add(Me.ButtonX17)
        Me.PanelEx41.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx41.Location = New System.Drawing.Point(248, 3)
        Me.PanelEx41.Name = "PanelEx41"
        Me.PanelEx41.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx41.Size = New System.Drawing.Size(93, 44)
        Me.PanelEx41.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx41.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx41.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx41.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx41.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx41.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx41.Style.GradientAngle = 90
        Me.PanelEx41.TabIndex = 654
        Me.PanelEx41.Text = "PanelEx41"
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.BackColor = System.Drawing.Color.White
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX17.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX17.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(91, 42)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX17.Symbol = ChrW(&HF00D)
        Me.ButtonX17.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX17.SymbolSize = 16.0!
        Me.ButtonX17.TabIndex = 362
        Me.ButtonX17.Text = "Cancel"
        Me.ButtonX17.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "Duplicate"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.TableLayoutPanel8)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
    End Sub

End Class
