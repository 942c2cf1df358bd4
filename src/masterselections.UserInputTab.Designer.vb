Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Me.quadfav.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.quadfav.Name = "quadfav"
        Me.quadfav.Size = New System.Drawing.Size(223, 26)
        Me.quadfav.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.quadfav.TabIndex = 122
        Me.ComboItem1.Text = "1"
        Me.ComboItem2.Text = "2"
        Me.ComboItem3.Text = "3"
        Me.ComboItem4.Text = "4"
        Me.ComboItem5.Text = "5"
        Me.ComboItem6.Text = "6"
        Me.ComboItem7.Text = "7"
        Me.ComboItem8.Text = "8"
        Me.ComboItem9.Text = "9"
        Me.ComboItem10.Text = "10"
        '
        'LabelX53
        '
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX53.Location = New System.Drawing.Point(3, 3)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(119, 26)
        Me.LabelX53.TabIndex = 121
        Me.LabelX53.Text = "Course/Off Time :"
        '
        'PanelEx73
        '
        Me.PanelEx73.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx73.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel37.SetColumnSpan(Me.PanelEx73, 3)
        Me.PanelEx73.Controls.Add(Me.TableLayoutPanel38)
        Me.PanelEx73.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx73.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx73.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx73.Name = "PanelEx73"
        Me.PanelEx73.Size = New System.Drawing.Size(563, 25)
        Me.PanelEx73.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx73.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx73.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx73.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx73.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx73.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx73.Style.GradientAngle = 90
        Me.PanelEx73.TabIndex = 0
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 1
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.LabelX55, 0, 0)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(563, 25)
        Me.TableLayoutPanel38.TabIndex = 137
        '
        'LabelX55
        '
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX55.Location = New System.Drawing.Point(0, 0)
        Me.LabelX55.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.PaddingLeft = 5
        Me.LabelX55.Size = New System.Drawing.Size(563, 25)
        Me.LabelX55.TabIndex = 0
        Me.LabelX55.Text = "Unnamed Favourites"
        Me.LabelX55.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx74
        '
        Me.PanelEx74.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx74.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx74.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx74.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx74.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx74.Name = "PanelEx74"
        Me.PanelEx74.Size = New System.Drawing.Size(1, 103)
        Me.PanelEx74.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx74.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx74.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx74.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx74.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx74.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx74.Style.GradientAngle = 90
        Me.PanelEx74.TabIndex = 1
        '
        'PanelEx75
        '
        Me.PanelEx75.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx75.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx75.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx75.Location = New System.Drawing.Point(562, 25)
        Me.PanelEx75.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx75.Name = "PanelEx75"
        Me.PanelEx75.Size = New System.Drawing.Size(1, 103)
        Me.PanelEx75.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx75.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx75.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx75.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx75.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx75.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx75.Style.GradientAngle = 90
        Me.PanelEx75.TabIndex = 2
        '
        'PanelEx76
        '
        Me.PanelEx76.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx76.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx76.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx76.Location = New System.Drawing.Point(1, 128)
        Me.PanelEx76.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx76.Name = "PanelEx76"
        Me.PanelEx76.Size = New System.Drawing.Size(561, 1)
        Me.PanelEx76.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx76.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx76.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx76.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx76.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx76.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx76.Style.GradientAngle = 90
        Me.PanelEx76.TabIndex = 3
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 3
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.Panel24, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx63, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx64, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx65, 2, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.PanelEx71, 1, 2)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(388, 76)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 3
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(564, 99)
        Me.TableLayoutPanel35.TabIndex = 192
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Controls.Add(Me.selectionsingle)
        Me.Panel24.Controls.Add(Me.PanelEx7)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(1, 25)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(562, 73)
        Me.Panel24.TabIndex = 0
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.ButtonX36)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Location = New System.Drawing.Point(300, 17)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(175, 40)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 181
        '
        'ButtonX36
        '
        Me.ButtonX36.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX36.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX36.Image = CType(resources.GetObject("ButtonX36.Image"), System.Drawing.Image)
        Me.ButtonX36.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX36.Name = "ButtonX36"
        Me.ButtonX36.Size = New System.Drawing.Size(175, 40)
        Me.ButtonX36.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX36.Symbol = ChrW(&HF055)
        Me.ButtonX36.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX36.TabIndex = 169
        Me.ButtonX36.Text = "Add Single Selection"
        '
        'PanelEx63
        '
        Me.PanelEx63.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx63.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel35.SetColumnSpan(Me.PanelEx63, 3)
        Me.PanelEx63.Controls.Add(Me.TableLayoutPanel36)
        Me.PanelEx63.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx63.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx63.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx63.Name = "PanelEx63"
        Me.PanelEx63.Size = New System.Drawing.Size(564, 25)
        Me.PanelEx63.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx63.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx63.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx63.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx63.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx63.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx63.Style.GradientAngle = 90
        Me.PanelEx63.TabIndex = 0
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 1
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.LabelX54, 0, 0)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 1
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(564, 25)
        Me.TableLayoutPanel36.TabIndex = 137
        '
        'LabelX54
        '
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX54.Location = New System.Drawing.Point(0, 0)
        Me.LabelX54.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.PaddingLeft = 5
        Me.LabelX54.Size = New System.Drawing.Size(564, 25)
        Me.LabelX54.TabIndex = 0
        Me.LabelX54.Text = "Named Selections"
        Me.LabelX54.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx64
        '
        Me.PanelEx64.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx64.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx64.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx64.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx64.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx64.Name = "PanelEx64"
        Me.PanelEx64.Size = New System.Drawing.Size(1, 73)
        Me.PanelEx64.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx64.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx64.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx64.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx64.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx64.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx64.Style.GradientAngle = 90
        Me.PanelEx64.TabIndex = 1
        '
        'PanelEx65
        '
        Me.PanelEx65.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx65.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx65.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx65.Location = New System.Drawing.Point(563, 25)
        Me.PanelEx65.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx65.Name = "PanelEx65"
        Me.PanelEx65.Size = New System.Drawing.Size(1, 73)
        Me.PanelEx65.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx65.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx65.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx65.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx65.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx65.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx65.Style.GradientAngle = 90
        Me.PanelEx65.TabIndex = 2
        '
        'PanelEx71
        '
        Me.PanelEx71.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx71.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx71.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx71.Location = New System.Drawing.Point(1, 98)
        Me.PanelEx71.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx71.Name = "PanelEx71"
        Me.PanelEx71.Size = New System.Drawing.Size(562, 1)
        Me.PanelEx71.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx71.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx71.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx71.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx71.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx71.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx71.Style.GradientAngle = 90
        Me.PanelEx71.TabIndex = 3
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.ButtonX32)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(30, 485)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(332, 44)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 174
        '
        'ButtonX32
        '
        Me.ButtonX32.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX32.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX32.Image = CType(resources.GetObject("ButtonX32.Image"), System.Drawing.Image)
        Me.ButtonX32.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX32.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX32.Name = "ButtonX32"
        Me.ButtonX32.Size = New System.Drawing.Size(332, 44)
        Me.ButtonX32.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX32.Symbol = ChrW(&HF00D)
        Me.ButtonX32.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX32.TabIndex = 163
        Me.ButtonX32.Text = "Remove Highlighted Row"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ButtonX35)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(644, 345)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(306, 47)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 170
        Me.PanelEx1.Text = "PanelEx1"
        '
        'ButtonX35
        '
        Me.ButtonX35.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX35.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX35.Image = CType(resources.GetObject("ButtonX35.Image"), System.Drawing.Image)
        Me.ButtonX35.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX35.Name = "ButtonX35"
        Me.ButtonX35.Size = New System.Drawing.Size(306, 47)
        Me.ButtonX35.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX35.Symbol = ChrW(&HF0EA)
        Me.ButtonX35.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX35.TabIndex = 165
        Me.ButtonX35.Text = "Paste Selections from Clipboard"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.FixedTabSize = New System.Drawing.Size(100, 0)
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabItem3.Symbol = ChrW(&HF044)
        Me.SuperTabItem3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem3.SymbolSize = 15.0!
        Me.SuperTabItem3.Text = "User Input"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'masterselections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.SuperTabControl2)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1050, 700)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 700)
        Me.Name = "masterselections"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selections "
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.PanelEx187.ResumeLayout(False)
        Me.TableLayoutPanel103.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl2.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.PanelEx77.ResumeLayout(False)
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.PanelEx34.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.TableLayoutPanel105.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.livegrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx22.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.PanelEx58.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        CType(Me.SuperTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl3.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.TableLayoutPanel74.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.TableLayoutPanel75.ResumeLayout(False)
        CType(Me.afavchance8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavchance2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavmin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afavrank1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx141.ResumeLayout(False)
        Me.TableLayoutPanel76.ResumeLayout(False)
        Me.SuperTabControlPanel16.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.TableLayoutPanel109.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.TableLayoutPanel110.ResumeLayout(False)
        CType(Me.autotime4v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autotime3v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autotime2v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autotime1v, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx195.ResumeLayout(False)
        Me.TableLayoutPanel107.ResumeLayout(False)
        Me.Panel66.ResumeLayout(False)
        Me.TableLayoutPanel108.ResumeLayout(False)
        Me.PanelEx191.ResumeLayout(False)
        Me.TableLayoutPanel106.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.PanelEx25.ResumeLayout(False)
        Me.TableLayoutPanel94.ResumeLayout(False)
        Me.Panel63.ResumeLayout(False)
        Me.TableLayoutPanel95.ResumeLayout(False)
        CType(Me.autoglobalsteamv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx164.ResumeLayout(False)
        Me.TableLayoutPanel100.ResumeLayout(False)
        Me.PanelEx183.ResumeLayout(False)
        Me.TableLayoutPanel78.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.TableLayoutPanel79.ResumeLayout(False)
        CType(Me.autotickv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx146.ResumeLayout(False)
        Me.TableLayoutPanel62.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.TableLayoutPanel77.ResumeLayout(False)
        CType(Me.autofavrankv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autofavrankv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx120.ResumeLayout(False)
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        CType(Me.automaxextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.automaxplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.automaxwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autominwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autominextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autominplace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx115.ResumeLayout(False)
        Me.TableLayoutPanel58.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.TableLayoutPanel59.ResumeLayout(False)
        CType(Me.autoamountmatchedvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx95.ResumeLayout(False)
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.TableLayoutPanel57.ResumeLayout(False)
        CType(Me.automaxrunners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autominrunners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx91.ResumeLayout(False)
        Me.SuperTabControlPanel11.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.TableLayoutPanel84.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.TableLayoutPanel92.ResumeLayout(False)
        CType(Me.autosteamtickv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autosteampercentv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel87.ResumeLayout(False)
        CType(Me.autodrifttickv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.autodriftpercentv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx62.ResumeLayout(False)
        Me.TableLayoutPanel86.ResumeLayout(False)
        Me.PanelEx182.ResumeLayout(False)
        Me.SuperTabControlPanel18.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.TableLayoutPanel69.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.TableLayoutPanel70.ResumeLayout(False)
        Me.PanelEx133.ResumeLayout(False)
        Me.SuperTabControlPanel19.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.TableLayoutPanel71.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.TableLayoutPanel72.ResumeLayout(False)
        CType(Me.agreymax8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreymin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agreyfav1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx137.ResumeLayout(False)
        Me.TableLayoutPanel73.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.PanelEx57.ResumeLayout(False)
        Me.PanelEx47.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PanelEx119.ResumeLayout(False)
        Me.PanelEx89.ResumeLayout(False)
        Me.PanelEx88.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx38.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        CType(Me.userfavclearvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel55.ResumeLayout(False)
        CType(Me.userfavrank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userfavrank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx99.ResumeLayout(False)
        Me.SuperTabControlPanel12.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.TableLayoutPanel85.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.TableLayoutPanel93.ResumeLayout(False)
        CType(Me.usteamv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx160.ResumeLayout(False)
        Me.TableLayoutPanel98.ResumeLayout(False)
        Me.PanelEx181.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.TableLayoutPanel80.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.TableLayoutPanel81.ResumeLayout(False)
        CType(Me.usertickv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx150.ResumeLayout(False)
        Me.SuperTabControlPanel15.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        CType(Me.useramountmatchedvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx111.ResumeLayout(False)
        Me.SuperTabControlPanel14.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        CType(Me.usermaxrunners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userminrunners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx107.ResumeLayout(False)
        Me.SuperTabControlPanel10.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        CType(Me.usermaxextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usermaxplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usermaxwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userminwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userminextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userminplace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx103.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.PanelEx56.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.PanelEx185.ResumeLayout(False)
        Me.TableLayoutPanel102.ResumeLayout(False)
        CType(Me.conditionsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx90.ResumeLayout(False)
        Me.PanelEx186.ResumeLayout(False)
        Me.PanelEx87.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.PanelEx55.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.PanelEx42.ResumeLayout(False)
        Me.PanelEx49.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelEx132.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.PanelEx41.ResumeLayout(False)
        Me.PanelEx43.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.SuperTabControlPanel8.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        CType(Me.SuperTabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl4.ResumeLayout(False)
        Me.SuperTabControlPanel13.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.PanelEx86.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        CType(Me.displaytipsters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx82.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.TableLayoutPanel61.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.PanelEx131.ResumeLayout(False)
        Me.PanelEx40.ResumeLayout(False)
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.PanelEx39.ResumeLayout(False)
        Me.SuperTabControlPanel20.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.PanelEx198.ResumeLayout(False)
        Me.TableLayoutPanel114.ResumeLayout(False)
        Me.Panel71.ResumeLayout(False)
        Me.TableLayoutPanel99.ResumeLayout(False)
        Me.PanelEx207.ResumeLayout(False)
        Me.SuperTabControlPanel17.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.TableLayoutPanel111.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        Me.TableLayoutPanel112.ResumeLayout(False)
        CType(Me.jsontime4v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsontime3v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsontime2v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsontime1v, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx200.ResumeLayout(False)
        Me.TableLayoutPanel96.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.TableLayoutPanel97.ResumeLayout(False)
        CType(Me.jsonsteamv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx177.ResumeLayout(False)
        Me.TableLayoutPanel101.ResumeLayout(False)
        Me.PanelEx184.ResumeLayout(False)
        Me.TableLayoutPanel65.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        CType(Me.jsonmaxextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonmaxplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonmaxwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonminwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonminextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonminplace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx127.ResumeLayout(False)
        Me.TableLayoutPanel63.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.TableLayoutPanel68.ResumeLayout(False)
        CType(Me.jsonfavclearvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel64.ResumeLayout(False)
        CType(Me.jsonfavrank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonfavrank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx123.ResumeLayout(False)
        Me.PanelEx174.ResumeLayout(False)
        Me.TableLayoutPanel82.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.TableLayoutPanel83.ResumeLayout(False)
        CType(Me.jsontickv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx154.ResumeLayout(False)
        Me.TableLayoutPanel88.ResumeLayout(False)
        Me.Panel61.ResumeLayout(False)
        Me.TableLayoutPanel89.ResumeLayout(False)
        CType(Me.jsonamountv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx166.ResumeLayout(False)
        Me.TableLayoutPanel90.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.TableLayoutPanel91.ResumeLayout(False)
        CType(Me.jsonmaxrunnerv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsonminrunnerv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx170.ResumeLayout(False)
        Me.PanelEx67.ResumeLayout(False)
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.PanelEx59.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.TableLayoutPanel104.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.PanelEx72.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.PanelEx73.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx63.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
