Partial Class universal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'Line16
        Me.Line16.Text = "Line23"
        Me.Line16.VerticalLine = True
        'Panel25
        Me.Panel25.Controls.Add(Me.Label7)
        Me.Panel25.Controls.Add(Me.IntegerInput1)
        Me.Panel25.Controls.Add(Me.LabelX2)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(270, 102)
        Me.Panel25.TabIndex = 0
        'Label7
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(92, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 12)
        Me.Label7.TabIndex = 462
        Me.Label7.Text = "Timing"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'IntegerInput1
        Me.IntegerInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInput1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntegerInput1.Location = New System.Drawing.Point(173, 19)
        Me.IntegerInput1.MaxValue = 999999
        Me.IntegerInput1.MinValue = 10
        Me.IntegerInput1.Name = "IntegerInput1"
        Me.IntegerInput1.ShowUpDown = True
        Me.IntegerInput1.Size = New System.Drawing.Size(84, 25)
        Me.IntegerInput1.TabIndex = 0
        Me.IntegerInput1.Value = 10
        'LabelX2
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(12, 13)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(151, 33)
        Me.LabelX2.TabIndex = 461
        Me.LabelX2.Text = "Time Before Off in Seconds to Place Bets"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX2.WordWrap = True
        'Panel26
        Me.Panel26.Controls.Add(Me.Label8)
        Me.Panel26.Controls.Add(Me.CheckBoxX1)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(276, 0)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(270, 102)
        Me.Panel26.TabIndex = 479
        'Label8
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(99, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 12)
        Me.Label8.TabIndex = 463
        Me.Label8.Text = "BSP"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'CheckBoxX1
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX1.Location = New System.Drawing.Point(10, 13)
        Me.CheckBoxX1.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(252, 30)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 461
        Me.CheckBoxX1.Text = "Place Bets at BSP (Except Dutch Bets)"
        'Panel27
        Me.Panel27.Controls.Add(Me.Label9)
        Me.Panel27.Controls.Add(Me.CheckBoxX2)
        Me.Panel27.Controls.Add(Me.DoubleInput1)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(552, 0)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(280, 102)
        Me.Panel27.TabIndex = 480
        'Label9
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(111, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 464
        Me.Label9.Text = "Test Mode"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'CheckBoxX2
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.CheckBoxX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX2.Location = New System.Drawing.Point(9, 15)
        Me.CheckBoxX2.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(173, 30)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 419
        Me.CheckBoxX2.Text = "Use Test Mode - Override Placed Stakes  :"
        'DoubleInput1
        Me.DoubleInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput1.Increment = 0.1R
        Me.DoubleInput1.Location = New System.Drawing.Point(190, 17)
        Me.DoubleInput1.MaxValue = 100.0R
        Me.DoubleInput1.MinValue = 0.1R
        Me.DoubleInput1.Name = "DoubleInput1"
        Me.DoubleInput1.ShowUpDown = True
        Me.DoubleInput1.Size = New System.Drawing.Size(84, 25)
        Me.DoubleInput1.TabIndex = 420
        Me.DoubleInput1.Value = 0.1R
        'Panel28
        Me.Panel28.Controls.Add(Me.PanelEx26)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(838, 0)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(146, 102)
        Me.Panel28.TabIndex = 481
        'PanelEx26
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx26.Controls.Add(Me.ButtonX10)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Location = New System.Drawing.Point(10, 11)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx26.Size = New System.Drawing.Size(121, 48)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 487
        'ButtonX10
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Image = CType(resources.GetObject("ButtonX10.Image"), System.Drawing.Image)
        Me.ButtonX10.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX10.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX10.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(119, 46)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 480
        Me.ButtonX10.Text = "Save All Changes"
        'SuperTabControlPanel8
        Me.SuperTabControlPanel8.Controls.Add(Me.PanelEx8)
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(984, 104)
        Me.SuperTabControlPanel8.TabIndex = 0
        'PanelEx8
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.PanelEx9)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx8.Size = New System.Drawing.Size(984, 104)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx8.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 461
        'PanelEx9
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.TableLayoutPanel17)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(984, 102)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx9.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 0
        'TableLayoutPanel17
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 780.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Panel4, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Line4, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Panel12, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(984, 102)
        Me.TableLayoutPanel17.TabIndex = 476
        'Panel4
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(204, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(780, 102)
        Me.Panel4.TabIndex = 36
        'Line4
        Me.Line4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line4.Location = New System.Drawing.Point(201, 6)
        Me.Line4.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(2, 90)
        Me.Line4.TabIndex = 37
        Me.Line4.Text = "Line4"
        Me.Line4.VerticalLine = True
        'Panel12
        Me.Panel12.Controls.Add(Me.Label12)
        Me.Panel12.Controls.Add(Me.ButtonX9)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(200, 102)
        Me.Panel12.TabIndex = 39
        'Label12
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(81, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 12)
        Me.Label12.TabIndex = 477
        Me.Label12.Text = "Results"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ButtonX9
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Image = CType(resources.GetObject("ButtonX9.Image"), System.Drawing.Image)
        Me.ButtonX9.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX9.Location = New System.Drawing.Point(27, 13)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(142, 28)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 373
        Me.ButtonX9.Text = "Bet Results"
        'SuperTabControlPanel3
        Me.SuperTabControlPanel3.Controls.Add(Me.PanelEx23)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(984, 104)
        Me.SuperTabControlPanel3.TabIndex = 0
        'PanelEx23
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.Controls.Add(Me.PanelEx24)
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx23.Size = New System.Drawing.Size(984, 104)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx23.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx23.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx23.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 460
        'PanelEx24
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.Controls.Add(Me.TableLayoutPanel22)
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(984, 102)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx24.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 0
        'TableLayoutPanel22
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 708.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Panel20, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Panel21, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Line10, 1, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(984, 102)
        Me.TableLayoutPanel22.TabIndex = 0
        'Panel20
        Me.Panel20.Controls.Add(Me.Label38)
        Me.Panel20.Controls.Add(Me.ButtonX5)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(270, 102)
        Me.Panel20.TabIndex = 0
        'Label38
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(90, 55)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 12)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Target/Stop Loss"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ButtonX5
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Image = CType(resources.GetObject("ButtonX5.Image"), System.Drawing.Image)
        Me.ButtonX5.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX5.Location = New System.Drawing.Point(16, 14)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(241, 28)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 371
        Me.ButtonX5.Text = "Session Target/Stop Loss Settings"
        'Panel21
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(276, 0)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(708, 102)
        Me.Panel21.TabIndex = 1
        'Line10
        Me.Line10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line10.Location = New System.Drawing.Point(271, 6)
        Me.Line10.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(4, 90)
        Me.Line10.TabIndex = 476
        Me.Line10.Text = "Line10"
        Me.Line10.VerticalLine = True
        'SuperTabControlPanel6
        Me.SuperTabControlPanel6.Controls.Add(Me.PanelEx18)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(984, 104)
        Me.SuperTabControlPanel6.TabIndex = 3
        'PanelEx18
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.Controls.Add(Me.PanelEx21)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx18.Size = New System.Drawing.Size(984, 104)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx18.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 462
        'PanelEx21
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(984, 102)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx21.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 0
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Line2, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Line3, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Line12, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel10, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel11, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel24, 6, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(984, 102)
        Me.TableLayoutPanel3.TabIndex = 478
        'Line2
        Me.Line2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(833, 6)
        Me.Line2.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(4, 90)
        Me.Line2.TabIndex = 479
        Me.Line2.Text = "Line2"
        Me.Line2.VerticalLine = True
        'Line3
        Me.Line3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line3.Location = New System.Drawing.Point(547, 6)
        Me.Line3.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(4, 90)
        Me.Line3.TabIndex = 479
        Me.Line3.Text = "Line3"
        Me.Line3.VerticalLine = True
        'Line12
        Me.Line12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line12.Location = New System.Drawing.Point(271, 6)
        Me.Line12.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(4, 90)
        Me.Line12.TabIndex = 478
        Me.Line12.Text = "Line12"
        Me.Line12.VerticalLine = True
        'Panel5
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(270, 102)
        Me.Panel5.TabIndex = 0
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(81, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 12)
        Me.Label6.TabIndex = 373
        Me.Label6.Text = "Selections"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel10
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(276, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(270, 102)
        Me.Panel10.TabIndex = 479
        'Panel11
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(552, 0)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(280, 102)
        Me.Panel11.TabIndex = 480
        'Panel24
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(838, 0)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(146, 102)
        Me.Panel24.TabIndex = 481
        'ButtonItem1
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.ImagePaddingHorizontal = 5
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Symbol = ChrW(&HF14A)
        Me.ButtonItem1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem1.SymbolSize = 16.0!
        Me.ButtonItem1.Text = "Selections"
        'ButtonItem4
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.ImagePaddingHorizontal = 3
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Symbol = ChrW(&HF0E8)
        Me.ButtonItem4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem4.SymbolSize = 16.0!
        Me.ButtonItem4.Text = "Market Placement"
        'ButtonItem2
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonItem2.ImagePaddingHorizontal = 4
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Symbol = ChrW(&HF11E)
        Me.ButtonItem2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem2.SymbolSize = 16.0!
        Me.ButtonItem2.Text = "Targets && Stop Loss"
        'ButtonItem3
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.ImagePaddingHorizontal = 3
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Symbol = "57744"
        Me.ButtonItem3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem3.SymbolSize = 16.0!
        Me.ButtonItem3.Text = "Bet Result/Timer"
        'TableLayoutPanel12
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx3, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx4, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx6, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx7, 1, 2)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 113)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(984, 455)
        Me.TableLayoutPanel12.TabIndex = 69
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 30)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(982, 424)
        Me.Panel3.TabIndex = 0
        'TableLayoutPanel5
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.PanelEx5, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(982, 424)
        Me.TableLayoutPanel5.TabIndex = 374
        'Panel2
        Me.Panel2.Controls.Add(Me.systembetsgrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(982, 394)
        Me.Panel2.TabIndex = 1
        'systembetsgrid
        Me.systembetsgrid.AllowUserToAddRows = False
        Me.systembetsgrid.AllowUserToDeleteRows = False
        Me.systembetsgrid.AllowUserToResizeColumns = False
        Me.systembetsgrid.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.systembetsgrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.systembetsgrid.BackgroundColor = System.Drawing.Color.White
        Me.systembetsgrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.systembetsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.systembetsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.systembetsgrid.DefaultCellStyle = DataGridViewCellStyle4
        Me.systembetsgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systembetsgrid.EnableHeadersVisualStyles = False
        Me.systembetsgrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.systembetsgrid.HighlightSelectedColumnHeaders = False
        Me.systembetsgrid.Location = New System.Drawing.Point(0, 0)
        Me.systembetsgrid.MultiSelect = False
        Me.systembetsgrid.Name = "systembetsgrid"
        Me.systembetsgrid.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.systembetsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.systembetsgrid.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        Me.systembetsgrid.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.systembetsgrid.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.systembetsgrid.RowTemplate.Height = 18
        Me.systembetsgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.systembetsgrid.Size = New System.Drawing.Size(982, 394)
        Me.systembetsgrid.TabIndex = 3
        'PanelEx5
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.TableLayoutPanel7)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(0, 394)
        Me.PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(982, 30)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx5.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 2
        'TableLayoutPanel7
        Me.TableLayoutPanel7.ColumnCount = 18
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.spare2, 10, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.spare1, 9, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cumtext, 13, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.striketext, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.betstext, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX13, 12, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX7, 15, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.nextl, 16, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX10, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.seriesnumbertext, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX3, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX11, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.bottomscroll, 17, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(982, 30)
        Me.TableLayoutPanel7.TabIndex = 11
        'spare2
        Me.spare2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.spare2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spare2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spare2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.spare2.Location = New System.Drawing.Point(530, 0)
        Me.spare2.Margin = New System.Windows.Forms.Padding(0)
        Me.spare2.Name = "spare2"
        Me.spare2.Size = New System.Drawing.Size(45, 30)
        Me.spare2.TabIndex = 8
        Me.spare2.Text = "0"
        'spare1
        Me.spare1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.spare1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spare1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spare1.ForeColor = System.Drawing.Color.Black
        Me.spare1.Location = New System.Drawing.Point(390, 0)
        Me.spare1.Margin = New System.Windows.Forms.Padding(0)
        Me.spare1.Name = "spare1"
        Me.spare1.Size = New System.Drawing.Size(140, 30)
        Me.spare1.TabIndex = 7
        Me.spare1.Text = "Spare Label :"
        Me.spare1.TextAlignment = System.Drawing.StringAlignment.Far
        'cumtext
        Me.cumtext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cumtext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cumtext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cumtext.Location = New System.Drawing.Point(690, 0)
        Me.cumtext.Margin = New System.Windows.Forms.Padding(0)
        Me.cumtext.Name = "cumtext"
        Me.cumtext.Size = New System.Drawing.Size(80, 30)
        Me.cumtext.TabIndex = 393
        Me.cumtext.Text = "0"
        'striketext
        Me.striketext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.striketext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.striketext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.striketext.Location = New System.Drawing.Point(340, 0)
        Me.striketext.Margin = New System.Windows.Forms.Padding(0)
        Me.striketext.Name = "striketext"
        Me.striketext.Size = New System.Drawing.Size(45, 30)
        Me.striketext.TabIndex = 394
        Me.striketext.Text = "0"
        'betstext
        Me.betstext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betstext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betstext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betstext.Location = New System.Drawing.Point(215, 0)
        Me.betstext.Margin = New System.Windows.Forms.Padding(0)
        Me.betstext.Name = "betstext"
        Me.betstext.Size = New System.Drawing.Size(40, 30)
        Me.betstext.TabIndex = 392
        Me.betstext.Text = "0"
        'LabelX13
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(580, 0)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(110, 30)
        Me.LabelX13.TabIndex = 11
        Me.LabelX13.Text = "Cumulative Profit :"
        'LabelX7
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(792, 0)
        Me.LabelX7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(80, 30)
        Me.LabelX7.TabIndex = 6
        Me.LabelX7.Text = "Next Stake :"
        'nextl
        Me.nextl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nextl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nextl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nextl.Location = New System.Drawing.Point(872, 0)
        Me.nextl.Margin = New System.Windows.Forms.Padding(0)
        Me.nextl.Name = "nextl"
        Me.nextl.Size = New System.Drawing.Size(90, 30)
    End Sub
End Class
