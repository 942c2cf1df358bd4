Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        zoneadjust.BackgroundStyle.BorderRightWidth = 1
        zoneadjust.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        zoneadjust.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        zoneadjust.Dock = System.Windows.Forms.DockStyle.Fill
        zoneadjust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        zoneadjust.Location = New System.Drawing.Point(186, 1)
        zoneadjust.Margin = New System.Windows.Forms.Padding(1)
        zoneadjust.Name = "zoneadjust"
        zoneadjust.Size = New System.Drawing.Size(108, 26)
        zoneadjust.TabIndex = 14
        zoneadjust.Text = "00:00:00"
        updown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        updown.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        updown.Dock = System.Windows.Forms.DockStyle.Fill
        updown.Location = New System.Drawing.Point(979, 1)
        updown.Margin = New System.Windows.Forms.Padding(1)
        updown.Name = "updown"
        updown.Size = New System.Drawing.Size(18, 26)
        updown.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        updown.Symbol = "58131"
        updown.SymbolColor = System.Drawing.Color.SteelBlue
        updown.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        updown.SymbolSize = 16.0!
        updown.TabIndex = 15
        '
        'daycom
        '
        '
        '
        '
        Me.daycom.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.daycom.BackgroundStyle.BorderBottomColor = System.Drawing.SystemColors.ActiveCaption
        Me.daycom.BackgroundStyle.BorderBottomWidth = 1
        Me.daycom.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.daycom.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.daycom.BackgroundStyle.BorderLeftColor = System.Drawing.SystemColors.ActiveCaption
        Me.daycom.BackgroundStyle.BorderLeftWidth = 1
        Me.daycom.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.daycom.BackgroundStyle.BorderRightColor = System.Drawing.SystemColors.ActiveCaption
        Me.daycom.BackgroundStyle.BorderRightWidth = 1
        Me.daycom.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.daycom.BackgroundStyle.BorderTopColor = System.Drawing.SystemColors.ActiveCaption
        Me.daycom.BackgroundStyle.BorderTopWidth = 1
        Me.daycom.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.daycom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daycom.BackgroundStyle.MarginBottom = 1
        '
        '
        '
        Me.daycom.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.daycom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daycom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daycom.ForeColor = System.Drawing.Color.Black
        Me.daycom.Increment = 0.01R
        Me.daycom.Location = New System.Drawing.Point(373, 2)
        Me.daycom.Margin = New System.Windows.Forms.Padding(2)
        Me.daycom.MaxValue = 20.0R
        Me.daycom.MinValue = 0R
        Me.daycom.Name = "daycom"
        Me.daycom.ShowUpDown = True
        Me.daycom.Size = New System.Drawing.Size(56, 25)
        Me.daycom.TabIndex = 17
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(299, 0)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(72, 28)
        Me.LabelX13.TabIndex = 16
        Me.LabelX13.Text = "Commission:"
        '
        'ButtonX33
        '
        Me.ButtonX33.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX33.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX33.Location = New System.Drawing.Point(434, 3)
        Me.ButtonX33.Name = "ButtonX33"
        Me.ButtonX33.Size = New System.Drawing.Size(24, 22)
        Me.ButtonX33.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX33.Symbol = ChrW(&HF0C7)
        Me.ButtonX33.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX33.SymbolSize = 14.0!
        Me.ButtonX33.TabIndex = 57
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.ColumnCount = 2
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel90.Controls.Add(Me.Line3, 1, 1)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx35, 1, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.PanelEx34, 0, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.Line2, 0, 1)
        Me.TableLayoutPanel90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel90.Location = New System.Drawing.Point(3, 1)
        Me.TableLayoutPanel90.Margin = New System.Windows.Forms.Padding(3, 1, 1, 2)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        Me.TableLayoutPanel90.RowCount = 2
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel90.Size = New System.Drawing.Size(66, 25)
        Me.TableLayoutPanel90.TabIndex = 58
        '
        'Line3
        '
        Me.Line3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line3.Location = New System.Drawing.Point(35, 23)
        Me.Line3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(29, 2)
        Me.Line3.TabIndex = 102
        Me.Line3.Text = "Line3"
        Me.Line3.Thickness = 3
        Me.Line3.Visible = False
        '
        'PanelEx35
        '
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx35.Controls.Add(Me.ButtonX24)
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(34, 1)
        Me.PanelEx35.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx35.Size = New System.Drawing.Size(31, 22)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 100
        '
        'ButtonX24
        '
        Me.ButtonX24.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX24.BackColor = System.Drawing.Color.White
        Me.ButtonX24.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX24.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX24.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX24.Name = "ButtonX24"
        Me.ButtonX24.Size = New System.Drawing.Size(29, 20)
        Me.ButtonX24.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX24.Symbol = ChrW(&HF080)
        Me.ButtonX24.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX24.SymbolSize = 15.0!
        Me.ButtonX24.TabIndex = 12
        Me.ButtonX24.Tooltip = "Dashboard View"
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx34.Controls.Add(Me.ButtonX23)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx34.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx34.Size = New System.Drawing.Size(31, 22)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 100
        '
        'ButtonX23
        '
        Me.ButtonX23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX23.BackColor = System.Drawing.Color.White
        Me.ButtonX23.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX23.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX23.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(29, 20)
        Me.ButtonX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX23.Symbol = "58902"
        Me.ButtonX23.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX23.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX23.SymbolSize = 17.0!
        Me.ButtonX23.TabIndex = 12
        Me.ButtonX23.Tooltip = "Default View"
        '
        'Line2
        '
        Me.Line2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(2, 23)
        Me.Line2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(29, 2)
        Me.Line2.TabIndex = 101
        Me.Line2.Text = "Line2"
        Me.Line2.Thickness = 3
        Me.Line2.Visible = False
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx12.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(1, 187)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 1
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(997, 28)
        Me.PanelEx13.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(1, 187)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 2
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(1, 215)
        Me.PanelEx14.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(996, 1)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx14.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.BackColor = System.Drawing.Color.White
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(1, 28)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(996, 187)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Flat
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.TabsVisible = False
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.Panel2)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(996, 162)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.BorderWidth = 0
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(994, 160)
        Me.Panel2.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx27, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx1, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(994, 160)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx27.Controls.Add(Me.record)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx27.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelEx27.Size = New System.Drawing.Size(994, 130)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 3
        '
        'record
        '
        Me.record.AllowUserToAddRows = False
        Me.record.AllowUserToDeleteRows = False
        Me.record.AllowUserToResizeColumns = False
        Me.record.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        Me.record.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.record.BackgroundColor = System.Drawing.Color.White
        Me.record.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.record.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.record.DefaultCellStyle = DataGridViewCellStyle17
        Me.record.Dock = System.Windows.Forms.DockStyle.Fill
        Me.record.EnableHeadersVisualStyles = False
        Me.record.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.record.HighlightSelectedColumnHeaders = False
        Me.record.Location = New System.Drawing.Point(0, 0)
        Me.record.MultiSelect = False
        Me.record.Name = "record"
        Me.record.ReadOnly = True
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.record.RowHeadersVisible = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        Me.record.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.record.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.record.RowTemplate.Height = 18
        Me.record.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.record.Size = New System.Drawing.Size(994, 129)
        Me.record.TabIndex = 0
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel20)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 130)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(994, 30)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 4
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel20.ColumnCount = 9
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.proloss, 8, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX18, 7, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.strike, 5, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.ComboBoxEx1, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX22, 4, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.betno, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.LabelX20, 1, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.ForeColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(994, 30)
        Me.TableLayoutPanel20.TabIndex = 2
        '
        'proloss
        '
        Me.proloss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.proloss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.proloss.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.proloss.ForeColor = System.Drawing.SystemColors.ControlText
        Me.proloss.Location = New System.Drawing.Point(866, 3)
        Me.proloss.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.proloss.Name = "proloss"
        Me.proloss.Size = New System.Drawing.Size(125, 24)
        Me.proloss.TabIndex = 7
        Me.proloss.Text = "0"
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(729, 3)
        Me.LabelX18.Margin = New System.Windows.Forms.Padding(3, 3, 6, 3)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(125, 24)
        Me.LabelX18.TabIndex = 6
        Me.LabelX18.Text = "Profit/Loss"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'strike
        '
        Me.strike.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.strike.Dock = System.Windows.Forms.DockStyle.Fill
        Me.strike.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strike.ForeColor = System.Drawing.SystemColors.ControlText
        Me.strike.Location = New System.Drawing.Point(588, 3)
        Me.strike.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.strike.Name = "strike"
        Me.strike.Size = New System.Drawing.Size(125, 24)
        Me.strike.TabIndex = 5
        Me.strike.Text = "0"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DisabledBackColor = System.Drawing.Color.White
        Me.ComboBoxEx1.DisabledForeColor = System.Drawing.Color.White
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 20
        Me.ComboBoxEx1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem3, Me.ComboItem4, Me.ComboItem7, Me.ComboItem8, Me.ComboItem2, Me.ComboItem5, Me.ComboItem6, Me.ComboItem9})
        Me.ComboBoxEx1.Location = New System.Drawing.Point(1, 2)
        Me.ComboBoxEx1.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(168, 26)
        Me.ComboBoxEx1.TabIndex = 14
        '
        'ComboItem1
        '
        Me.ComboItem1.FontSize = 9.0!
        Me.ComboItem1.Text = "All Selection Systems"
        '
        'ComboItem3
        '
        Me.ComboItem3.FontSize = 9.0!
        Me.ComboItem3.Text = "System1"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "System2"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "System3"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "System4"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "System5"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "System6"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "System7"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "System8"
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(451, 3)
        Me.LabelX22.Margin = New System.Windows.Forms.Padding(3, 3, 6, 3)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(125, 24)
        Me.LabelX22.TabIndex = 4
        Me.LabelX22.Text = "Strike Rate"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'betno
        '
        Me.betno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betno.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.betno.Location = New System.Drawing.Point(310, 3)
        Me.betno.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.betno.Name = "betno"
        Me.betno.Size = New System.Drawing.Size(125, 24)
        Me.betno.TabIndex = 3
        Me.betno.Text = "0"
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(173, 3)
        Me.LabelX20.Margin = New System.Windows.Forms.Padding(3, 3, 6, 3)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(125, 24)
        Me.LabelX20.TabIndex = 2
        Me.LabelX20.Text = "No. Of Bets"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "TabItem1"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.record2)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(996, 162)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.BorderWidth = 0
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'record2
        '
        Me.record2.AllowUserToAddRows = False
        Me.record2.AllowUserToDeleteRows = False
        Me.record2.AllowUserToResizeColumns = False
        Me.record2.AllowUserToResizeRows = False
        Me.record2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.record2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.record2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.record2.DefaultCellStyle = DataGridViewCellStyle21
        Me.record2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.record2.EnableHeadersVisualStyles = False
        Me.record2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.record2.Location = New System.Drawing.Point(1, 1)
        Me.record2.Margin = New System.Windows.Forms.Padding(0)
        Me.record2.MultiSelect = False
        Me.record2.Name = "record2"
        Me.record2.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.record2.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.record2.RowHeadersVisible = False
        Me.record2.RowTemplate.Height = 20
        Me.record2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.record2.ShowEditingIcon = False
        Me.record2.Size = New System.Drawing.Size(994, 160)
        Me.record2.TabIndex = 11
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "TabItem2"
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 1
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 284.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(1003, 284)
        Me.TableLayoutPanel27.TabIndex = 8
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 240.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel32, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1003, 284)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 3
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Panel52, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx41, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx61, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx67, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx68, 1, 2)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(243, 1)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(3, 1, 3, 2)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 3
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(757, 281)
        Me.TableLayoutPanel32.TabIndex = 38
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.White
        Me.Panel52.Controls.Add(Me.DoubleBufferedTableLayoutPanel31)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(1, 58)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(755, 222)
        Me.Panel52.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel31
        '
        Me.DoubleBufferedTableLayoutPanel31.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.NewPanel11, 0, 1)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.PanelEx2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.PanelEx3, 0, 2)
        Me.DoubleBufferedTableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel31.Name = "DoubleBufferedTableLayoutPanel31"
        Me.DoubleBufferedTableLayoutPanel31.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel31.Size = New System.Drawing.Size(755, 222)
        Me.DoubleBufferedTableLayoutPanel31.TabIndex = 30
        '
        'NewPanel11
        '
        Me.NewPanel11.Controls.Add(Me.waiting)
        Me.NewPanel11.Controls.Add(Me.marketdatasplash)
        Me.NewPanel11.Controls.Add(Me.marketdata)
        Me.NewPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel11.Location = New System.Drawing.Point(0, 25)
        Me.NewPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel11.Name = "NewPanel11"
        Me.NewPanel11.Size = New System.Drawing.Size(755, 177)
        Me.NewPanel11.TabIndex = 34
        '
        'waiting
        '
        Me.waiting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.waiting.CanvasColor = System.Drawing.SystemColors.Control
        Me.waiting.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.waiting.Controls.Add(Me.LabelX11)
        Me.waiting.DisabledBackColor = System.Drawing.Color.Empty
        Me.waiting.Location = New System.Drawing.Point(140, 20)
        Me.waiting.Name = "waiting"
        Me.waiting.Size = New System.Drawing.Size(476, 33)
        Me.waiting.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.waiting.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.waiting.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.waiting.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.waiting.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.waiting.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.waiting.Style.GradientAngle = 90
        Me.waiting.TabIndex = 55
        Me.waiting.Visible = False
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX11.Location = New System.Drawing.Point(0, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(476, 33)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "Waiting for Fresh Market Data........"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX11.WordWrap = True
        '
        'marketdatasplash
        '
        Me.marketdatasplash.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.marketdatasplash.CanvasColor = System.Drawing.SystemColors.Control
        Me.marketdatasplash.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.marketdatasplash.Controls.Add(Me.LabelX3)
        Me.marketdatasplash.DisabledBackColor = System.Drawing.Color.Empty
        Me.marketdatasplash.Location = New System.Drawing.Point(140, 59)
        Me.marketdatasplash.Name = "marketdatasplash"
        Me.marketdatasplash.Size = New System.Drawing.Size(476, 59)
        Me.marketdatasplash.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.marketdatasplash.Style.BackColor1.Color = System.Drawing.Color.White
        Me.marketdatasplash.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.marketdatasplash.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.marketdatasplash.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    End Sub

End Class
