Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim SuperTabColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        '
        'PanelEx78
        '
        Me.PanelEx78.Name = "PanelEx78"
        Me.PanelEx78.Size = New System.Drawing.Size(1, 477)
        Me.PanelEx78.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx78.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx78.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx78.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx78.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx78.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx78.Style.GradientAngle = 90
        Me.PanelEx78.TabIndex = 1
        '
        'PanelEx79
        '
        Me.PanelEx79.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx79.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx79.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx79.Location = New System.Drawing.Point(220, 25)
        Me.PanelEx79.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx79.Name = "PanelEx79"
        Me.PanelEx79.Size = New System.Drawing.Size(1, 477)
        Me.PanelEx79.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx79.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx79.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx79.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx79.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx79.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx79.Style.GradientAngle = 90
        Me.PanelEx79.TabIndex = 2
        '
        'PanelEx80
        '
        Me.PanelEx80.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx80.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx80.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx80.Location = New System.Drawing.Point(1, 502)
        Me.PanelEx80.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx80.Name = "PanelEx80"
        Me.PanelEx80.Size = New System.Drawing.Size(219, 1)
        Me.PanelEx80.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx80.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx80.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx80.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx80.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx80.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx80.Style.GradientAngle = 90
        Me.PanelEx80.TabIndex = 3
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Panel12, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx34, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx35, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx36, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx37, 1, 2)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(12, 87)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 3
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(291, 320)
        Me.TableLayoutPanel17.TabIndex = 514
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.TableLayoutPanel16)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 25)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(289, 248)
        Me.Panel12.TabIndex = 0
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX16, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.master5, 2, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX20, 0, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.master1, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX17, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.master2, 2, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.master4, 2, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.master3, 2, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX18, 0, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.LabelX19, 0, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel13, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 10
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(289, 248)
        Me.TableLayoutPanel16.TabIndex = 513
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(3, 63)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(203, 29)
        Me.LabelX16.TabIndex = 504
        Me.LabelX16.Text = "User Input"
        '
        'master5
        '
        Me.master5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master5.Location = New System.Drawing.Point(217, 215)
        Me.master5.Name = "master5"
        Me.master5.Size = New System.Drawing.Size(69, 30)
        Me.master5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.master5.TabIndex = 511
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.Location = New System.Drawing.Point(3, 215)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(203, 30)
        Me.LabelX20.TabIndex = 512
        Me.LabelX20.Text = "Online Tipsters"
        '
        'master1
        '
        Me.master1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master1.Location = New System.Drawing.Point(217, 63)
        Me.master1.Name = "master1"
        Me.master1.Size = New System.Drawing.Size(69, 29)
        Me.master1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.master1.TabIndex = 503
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(3, 101)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(203, 29)
        Me.LabelX17.TabIndex = 506
        Me.LabelX17.Text = "User Input With Conditions"
        '
        'master2
        '
        Me.master2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master2.Location = New System.Drawing.Point(217, 101)
        Me.master2.Name = "master2"
        Me.master2.Size = New System.Drawing.Size(69, 29)
        Me.master2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.master2.TabIndex = 505
        '
        'master4
        '
        Me.master4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master4.Location = New System.Drawing.Point(217, 177)
        Me.master4.Name = "master4"
        Me.master4.Size = New System.Drawing.Size(69, 29)
        Me.master4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.master4.TabIndex = 509
        '
        'master3
        '
        Me.master3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.master3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.master3.Location = New System.Drawing.Point(217, 139)
        Me.master3.Name = "master3"
        Me.master3.Size = New System.Drawing.Size(69, 29)
        Me.master3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.master3.TabIndex = 507
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(3, 139)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(203, 29)
        Me.LabelX18.TabIndex = 508
        Me.LabelX18.Text = "Automated Selection Systems"
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(3, 177)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(203, 29)
        Me.LabelX19.TabIndex = 510
        Me.LabelX19.Text = "Link To Excel"
        '
        'Panel13
        '
        Me.TableLayoutPanel16.SetColumnSpan(Me.Panel13, 3)
        Me.Panel13.Controls.Add(Me.LabelX22)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(289, 60)
        Me.Panel13.TabIndex = 513
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(0, 0)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(289, 60)
        Me.LabelX22.TabIndex = 0
        Me.LabelX22.Text = "Master Switch for Each Selection Method"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel17.SetColumnSpan(Me.PanelEx34, 3)
        Me.PanelEx34.Controls.Add(Me.TableLayoutPanel18)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx34.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(291, 25)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx34.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 0
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX21, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(291, 25)
        Me.TableLayoutPanel18.TabIndex = 137
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.Location = New System.Drawing.Point(3, 3)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.PaddingLeft = 5
        Me.LabelX21.Size = New System.Drawing.Size(285, 19)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "Selections Master Switch"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx35
        '
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx35.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Size = New System.Drawing.Size(1, 248)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx35.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx35.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 1
        '
        'PanelEx36
        '
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx36.Location = New System.Drawing.Point(290, 25)
        Me.PanelEx36.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Size = New System.Drawing.Size(1, 248)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx36.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx36.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 2
        '
        'PanelEx37
        '
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx37.Location = New System.Drawing.Point(1, 273)
        Me.PanelEx37.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Size = New System.Drawing.Size(289, 1)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx37.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx37.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 3
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx12, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Panel8, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx22, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx23, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx24, 2, 1)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(315, 87)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(326, 504)
        Me.TableLayoutPanel12.TabIndex = 502
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel12.SetColumnSpan(Me.PanelEx12, 3)
        Me.PanelEx12.Controls.Add(Me.TableLayoutPanel105)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(0, 479)
        Me.PanelEx12.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(326, 25)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 554
        '
        'TableLayoutPanel105
        '
        Me.TableLayoutPanel105.ColumnCount = 4
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel105.Controls.Add(Me.LabelX131, 1, 0)
        Me.TableLayoutPanel105.Controls.Add(Me.allselectionscount, 2, 0)
        Me.TableLayoutPanel105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel105.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel105.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel105.Name = "TableLayoutPanel105"
        Me.TableLayoutPanel105.RowCount = 1
        Me.TableLayoutPanel105.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel105.Size = New System.Drawing.Size(326, 25)
        Me.TableLayoutPanel105.TabIndex = 11
        '
        'LabelX131
        '
        Me.LabelX131.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX131.ForeColor = System.Drawing.Color.Black
        Me.LabelX131.Location = New System.Drawing.Point(51, 0)
        Me.LabelX131.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX131.Name = "LabelX131"
        Me.LabelX131.PaddingLeft = 3
        Me.LabelX131.Size = New System.Drawing.Size(200, 25)
        Me.LabelX131.TabIndex = 8
        Me.LabelX131.Text = "Total Combined Selections :"
        '
        'allselectionscount
        '
        Me.allselectionscount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.allselectionscount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.allselectionscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allselectionscount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.allselectionscount.Location = New System.Drawing.Point(251, 0)
        Me.allselectionscount.Margin = New System.Windows.Forms.Padding(0)
        Me.allselectionscount.Name = "allselectionscount"
        Me.allselectionscount.Size = New System.Drawing.Size(70, 25)
        Me.allselectionscount.TabIndex = 9
        Me.allselectionscount.Text = "0"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.livegrid)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 25)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(324, 454)
        Me.Panel8.TabIndex = 0
        '
        'livegrid
        '
        Me.livegrid.AllowUserToAddRows = False
        Me.livegrid.AllowUserToDeleteRows = False
        Me.livegrid.AllowUserToResizeColumns = False
        Me.livegrid.AllowUserToResizeRows = False
        Me.livegrid.BackgroundColor = System.Drawing.Color.White
        Me.livegrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.livegrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.livegrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.livegrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.livegrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.livegrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.livegrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.livegrid.EnableHeadersVisualStyles = False
        Me.livegrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.livegrid.HighlightSelectedColumnHeaders = False
        Me.livegrid.Location = New System.Drawing.Point(0, 0)
        Me.livegrid.MultiSelect = False
        Me.livegrid.Name = "livegrid"
        Me.livegrid.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.livegrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.livegrid.RowHeadersVisible = False
        Me.livegrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.livegrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.livegrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.livegrid.ShowEditingIcon = False
        Me.livegrid.Size = New System.Drawing.Size(324, 454)
        Me.livegrid.TabIndex = 11
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel12.SetColumnSpan(Me.PanelEx22, 3)
        Me.PanelEx22.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx22.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(326, 25)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel67, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(326, 25)
        Me.TableLayoutPanel13.TabIndex = 137
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.ColumnCount = 3
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.ButtonX25, 2, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.ButtonX24, 1, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.LabelX15, 0, 0)
        Me.TableLayoutPanel67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel67.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 1
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(326, 25)
        Me.TableLayoutPanel67.TabIndex = 0
        '
        'ButtonX25
        '
        Me.ButtonX25.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX25.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX25.Image = CType(resources.GetObject("ButtonX25.Image"), System.Drawing.Image)
        Me.ButtonX25.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX25.Location = New System.Drawing.Point(297, 1)
        Me.ButtonX25.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX25.Name = "ButtonX25"
        Me.ButtonX25.Size = New System.Drawing.Size(28, 23)
        Me.ButtonX25.Symbol = ""
        Me.ButtonX25.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX25.SymbolSize = 13.0!
        Me.ButtonX25.TabIndex = 520
        '
        'ButtonX24
        '
        Me.ButtonX24.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX24.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX24.Image = CType(resources.GetObject("ButtonX24.Image"), System.Drawing.Image)
        Me.ButtonX24.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonX24.Location = New System.Drawing.Point(267, 1)
        Me.ButtonX24.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX24.Name = "ButtonX24"
        Me.ButtonX24.Size = New System.Drawing.Size(28, 23)
        Me.ButtonX24.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX24.SymbolSize = 20.0!
        Me.ButtonX24.TabIndex = 519
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(3, 3)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.PaddingLeft = 5
        Me.LabelX15.Size = New System.Drawing.Size(260, 19)
        Me.LabelX15.TabIndex = 0
        Me.LabelX15.Text = "All Live Selections"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx23.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(1, 454)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx23.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 1
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(325, 25)
        Me.PanelEx24.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(1, 454)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx24.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 2
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(100, 14)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(720, 53)
        Me.LabelX14.TabIndex = 159
        Me.LabelX14.Text = "This is a combination of all Live Selections. To edit any of the selections go to" & _
    " the correct tab.  Duplicate Selections will be shown when they exist. "
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX14.WordWrap = True
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.FixedTabSize = New System.Drawing.Size(150, 0)
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabItem1.Symbol = ""
        Me.SuperTabItem1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem1.SymbolSize = 15.0!
        Me.SuperTabItem1.Text = "All Live Selections"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.Panel14)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(982, 626)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem5
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.PanelEx58)
        Me.Panel14.Controls.Add(Me.TableLayoutPanel23)
        Me.Panel14.Controls.Add(Me.LabelX9)
        Me.Panel14.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(982, 626)
        Me.Panel14.TabIndex = 510
        '
        'PanelEx58
        '
        Me.PanelEx58.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx58.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx58.Controls.Add(Me.autodyn1)
        Me.PanelEx58.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx58.Location = New System.Drawing.Point(9, 540)
        Me.PanelEx58.Name = "PanelEx58"
        Me.PanelEx58.Size = New System.Drawing.Size(168, 74)
        Me.PanelEx58.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx58.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx58.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx58.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx58.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx58.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx58.Style.GradientAngle = 90
        Me.PanelEx58.TabIndex = 529
        '
        'autodyn1
        '
        Me.autodyn1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autodyn1.Checked = True
        Me.autodyn1.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.autodyn1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autodyn1.CheckValue = "Y"
        Me.autodyn1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autodyn1.Location = New System.Drawing.Point(8, 6)
        Me.autodyn1.Name = "autodyn1"
        Me.autodyn1.Size = New System.Drawing.Size(157, 63)
        Me.autodyn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.autodyn1.TabIndex = 523
        Me.autodyn1.Text = "Dynamic List - When checked the selection list is cleared at the start of each re" & _
    "fresh. "
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 3
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Panel20, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx47, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx48, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx53, 2, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx54, 1, 2)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(182, 47)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 3
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(790, 567)
        Me.TableLayoutPanel23.TabIndex = 521
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Controls.Add(Me.TableLayoutPanel24)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(1, 25)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(788, 541)
        Me.Panel20.TabIndex = 0
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 1
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.SuperTabControl3, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Panel23, 0, 1)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(788, 541)
        Me.TableLayoutPanel24.TabIndex = 1
        '
        'SuperTabControl3
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl3.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl3.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl3.ControlBox.Name = ""
        Me.SuperTabControl3.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl3.ControlBox.MenuBox, Me.SuperTabControl3.ControlBox.CloseBox})
        Me.SuperTabControl3.ControlBox.Visible = False
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel16)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel11)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel18)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel19)
        Me.SuperTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl3.Location = New System.Drawing.Point(3, 3)
        Me.SuperTabControl3.Name = "SuperTabControl3"
        Me.SuperTabControl3.ReorderTabsEnabled = True
        Me.SuperTabControl3.SelectedTabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl3.SelectedTabIndex = 0
        Me.SuperTabControl3.Size = New System.Drawing.Size(782, 485)
        Me.SuperTabControl3.TabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl3.TabHorizontalSpacing = 1
        Me.SuperTabControl3.TabIndex = 543
        Me.SuperTabControl3.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.SingleLineFit
        Me.SuperTabControl3.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.favsettingstab, Me.afavmaster, Me.SuperTabItem20, Me.agreymaster, Me.SuperTabItem19, Me.astringmaster, Me.steamerssettings, Me.asteamermaster, Me.SuperTabItem17})
        SuperTabLinearGradientColorTable1.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabColorTable1.Background = SuperTabLinearGradientColorTable1
        Me.SuperTabControl3.TabStripColor = SuperTabColorTable1
        Me.SuperTabControl3.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.VisualStudio2005Dock
        Me.SuperTabControl3.Text = "SuperTabControl3"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.Panel21)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(782, 460)
        Me.SuperTabControlPanel5.TabIndex = 1
        Me.SuperTabControlPanel5.TabItem = Me.favsettingstab
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.TableLayoutPanel74)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(10, 60, 10, 60)
        Me.Panel21.Size = New System.Drawing.Size(782, 460)
        Me.Panel21.TabIndex = 0
        '
        'TableLayoutPanel74
        '
        Me.TableLayoutPanel74.ColumnCount = 3
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel74.Controls.Add(Me.Panel22, 1, 1)
        Me.TableLayoutPanel74.Controls.Add(Me.PanelEx141, 0, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.PanelEx142, 0, 1)
        Me.TableLayoutPanel74.Controls.Add(Me.PanelEx143, 2, 1)
        Me.TableLayoutPanel74.Controls.Add(Me.PanelEx144, 1, 2)
        Me.TableLayoutPanel74.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
