Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim SuperTabColorTable3 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        'SuperTabItem5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabItem5.Symbol = "59481"
        Me.SuperTabItem5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem5.SymbolSize = 15.0!
        Me.SuperTabItem5.Text = "Automated Selection Systems"
        Me.SuperTabItem5.TextAlignment = New System.Nullable(Of DevComponents.DotNetBar.eItemAlignment)(DevComponents.DotNetBar.eItemAlignment.Near)
        'SuperTabControlPanel2
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel1)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(982, 626)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        'Panel1
        Me.Panel1.Controls.Add(Me.clearsel)
        Me.Panel1.Controls.Add(Me.PanelEx119)
        Me.Panel1.Controls.Add(Me.userconddetectcheck)
        Me.Panel1.Controls.Add(Me.PanelEx89)
        Me.Panel1.Controls.Add(Me.PanelEx88)
        Me.Panel1.Controls.Add(Me.PanelEx8)
        Me.Panel1.Controls.Add(Me.PanelEx21)
        Me.Panel1.Controls.Add(Me.PanelEx38)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel14)
        Me.Panel1.Controls.Add(Me.selectionsingle2)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(982, 626)
        Me.Panel1.TabIndex = 0
        'clearsel
        Me.clearsel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.clearsel.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.clearsel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearsel.Location = New System.Drawing.Point(748, 181)
        Me.clearsel.Name = "clearsel"
        Me.clearsel.Size = New System.Drawing.Size(217, 39)
        Me.clearsel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.clearsel.TabIndex = 616
        Me.clearsel.Text = "Clear Selection List at the Start of Each Betting Day"
        'PanelEx119
        Me.PanelEx119.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx119.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx119.Controls.Add(Me.ButtonX22)
        Me.PanelEx119.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx119.Location = New System.Drawing.Point(415, 227)
        Me.PanelEx119.Name = "PanelEx119"
        Me.PanelEx119.Size = New System.Drawing.Size(555, 38)
        Me.PanelEx119.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx119.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx119.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx119.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx119.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx119.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx119.Style.GradientAngle = 90
        Me.PanelEx119.TabIndex = 597
        'ButtonX22
        Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX22.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX22.Image = CType(resources.GetObject("ButtonX22.Image"), System.Drawing.Image)
        Me.ButtonX22.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX22.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(555, 38)
        Me.ButtonX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX22.Symbol = ChrW(&HF05B)
        Me.ButtonX22.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX22.TabIndex = 514
        Me.ButtonX22.Text = "Add Selections Via Selection Hunter"
        'userconddetectcheck
        Me.userconddetectcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userconddetectcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.userconddetectcheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userconddetectcheck.Location = New System.Drawing.Point(415, 127)
        Me.userconddetectcheck.Name = "userconddetectcheck"
        Me.userconddetectcheck.Size = New System.Drawing.Size(161, 39)
        Me.userconddetectcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.userconddetectcheck.TabIndex = 578
        Me.userconddetectcheck.Text = "Detect and Remove Apostophes "
        'PanelEx89
        Me.PanelEx89.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx89.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx89.Controls.Add(Me.ButtonX19)
        Me.PanelEx89.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx89.Location = New System.Drawing.Point(938, 122)
        Me.PanelEx89.Name = "PanelEx89"
        Me.PanelEx89.Size = New System.Drawing.Size(35, 48)
        Me.PanelEx89.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx89.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx89.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx89.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx89.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx89.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx89.Style.GradientAngle = 90
        Me.PanelEx89.TabIndex = 562
        Me.PanelEx89.Text = "PanelEx89"
        'ButtonX19
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX19.Image = CType(resources.GetObject("ButtonX19.Image"), System.Drawing.Image)
        Me.ButtonX19.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(35, 48)
        Me.ButtonX19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX19.Symbol = ChrW(&HF059)
        Me.ButtonX19.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX19.SymbolSize = 22.0!
        Me.ButtonX19.TabIndex = 13
        'PanelEx88
        Me.PanelEx88.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx88.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx88.Controls.Add(Me.ButtonX18)
        Me.PanelEx88.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx88.Location = New System.Drawing.Point(748, 122)
        Me.PanelEx88.Name = "PanelEx88"
        Me.PanelEx88.Size = New System.Drawing.Size(180, 48)
        Me.PanelEx88.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx88.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx88.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx88.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx88.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx88.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx88.Style.GradientAngle = 90
        Me.PanelEx88.TabIndex = 546
        Me.PanelEx88.Text = "PanelEx88"
        'ButtonX18
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX18.Image = CType(resources.GetObject("ButtonX18.Image"), System.Drawing.Image)
        Me.ButtonX18.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(180, 48)
        Me.ButtonX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 16.0!
        Me.ButtonX18.TabIndex = 515
        Me.ButtonX18.Text = "Paste Selections and Odds From Excel"
        'PanelEx8
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.ButtonX4)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(748, 70)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(222, 38)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 533
        'ButtonX4
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(222, 38)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = ChrW(&HF055)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.TabIndex = 517
        Me.ButtonX4.Text = "Add Single Selection"
        'PanelEx21
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.ButtonX1)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Location = New System.Drawing.Point(415, 182)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(305, 38)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 532
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(305, 38)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = ChrW(&HF00D)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.TabIndex = 514
        Me.ButtonX1.Text = "Remove Highlighted Row"
        'PanelEx38
        Me.PanelEx38.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx38.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx38.Controls.Add(Me.ButtonX3)
        Me.PanelEx38.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx38.Location = New System.Drawing.Point(582, 122)
        Me.PanelEx38.Name = "PanelEx38"
        Me.PanelEx38.Size = New System.Drawing.Size(157, 48)
        Me.PanelEx38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx38.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx38.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx38.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx38.Style.GradientAngle = 90
        Me.PanelEx38.TabIndex = 531
        Me.PanelEx38.Text = "PanelEx38"
        'ButtonX3
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(157, 48)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.Symbol = ChrW(&HF0EA)
        Me.ButtonX3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX3.TabIndex = 515
        Me.ButtonX3.Text = "Paste Selections from Clipboard"
        'TableLayoutPanel14
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Panel11, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx26, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx31, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx32, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx33, 1, 2)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(415, 272)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 3
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(555, 314)
        Me.TableLayoutPanel14.TabIndex = 520
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.TableLayoutPanel26)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(1, 25)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(553, 288)
        Me.Panel11.TabIndex = 0
        'TableLayoutPanel26
        Me.TableLayoutPanel26.ColumnCount = 1
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.SuperTabControl1, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Panel28, 0, 1)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(553, 288)
        Me.TableLayoutPanel26.TabIndex = 0
        'SuperTabControl1
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.ControlBox.Visible = False
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel12)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel15)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel14)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(547, 232)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 2
        Me.SuperTabControl1.TabIndex = 543
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem10, Me.SuperTabItem11, Me.SuperTabItem15, Me.SuperTabItem16, Me.SuperTabItem7, Me.SuperTabItem6})
        SuperTabLinearGradientColorTable2.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabColorTable3.Background = SuperTabLinearGradientColorTable2
        Me.SuperTabControl1.TabStripColor = SuperTabColorTable3
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.EclipseOffice
        Me.SuperTabControl1.Text = "SuperTabControl1"
        'SuperTabControlPanel9
        Me.SuperTabControlPanel9.Controls.Add(Me.Panel18)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(547, 207)
        Me.SuperTabControlPanel9.TabIndex = 1
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem10
        'Panel18
        Me.Panel18.Controls.Add(Me.TableLayoutPanel51)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel18.Size = New System.Drawing.Size(547, 207)
        Me.Panel18.TabIndex = 0
        'TableLayoutPanel51
        Me.TableLayoutPanel51.ColumnCount = 3
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.Panel38, 1, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.PanelEx99, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.PanelEx100, 0, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.PanelEx101, 2, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.PanelEx102, 1, 2)
        Me.TableLayoutPanel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(15, 15)
        Me.TableLayoutPanel51.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 3
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(517, 177)
        Me.TableLayoutPanel51.TabIndex = 515
        'Panel38
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.Controls.Add(Me.TableLayoutPanel66)
        Me.Panel38.Controls.Add(Me.TableLayoutPanel55)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(1, 25)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(515, 151)
        Me.Panel38.TabIndex = 0
        'TableLayoutPanel66
        Me.TableLayoutPanel66.ColumnCount = 2
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.userfavclearvalue, 1, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.userfavclear, 0, 0)
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(20, 66)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 1
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(467, 45)
        Me.TableLayoutPanel66.TabIndex = 529
        'userfavclearvalue
        Me.userfavclearvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.userfavclearvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavclearvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userfavclearvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavclearvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavclearvalue.Increment = 0.01R
        Me.userfavclearvalue.Location = New System.Drawing.Point(370, 10)
        Me.userfavclearvalue.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.userfavclearvalue.MaxValue = 100R
        Me.userfavclearvalue.MinValue = 0.01R
        Me.userfavclearvalue.Name = "userfavclearvalue"
        Me.userfavclearvalue.ShowUpDown = True
        Me.userfavclearvalue.Size = New System.Drawing.Size(94, 26)
        Me.userfavclearvalue.TabIndex = 635
        Me.userfavclearvalue.Value = 5.0R
        'userfavclear
        Me.userfavclear.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavclear.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.userfavclear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavclear.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavclear.Location = New System.Drawing.Point(3, 3)
        Me.userfavclear.Name = "userfavclear"
        Me.userfavclear.Size = New System.Drawing.Size(361, 39)
        Me.userfavclear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.userfavclear.TabIndex = 512
        Me.userfavclear.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        'TableLayoutPanel55
        Me.TableLayoutPanel55.ColumnCount = 6
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.userfavrank2, 5, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.userfavop2, 4, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.userfavrank, 2, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.LabelX25, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.userfavop, 1, 0)
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(20, 15)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 1
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(467, 45)
        Me.TableLayoutPanel55.TabIndex = 528
        'userfavrank2
        Me.userfavrank2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavrank2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userfavrank2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavrank2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavrank2.Location = New System.Drawing.Point(402, 10)
        Me.userfavrank2.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.userfavrank2.MaxValue = 100
        Me.userfavrank2.MinValue = 1
        Me.userfavrank2.Name = "userfavrank2"
        Me.userfavrank2.ShowUpDown = True
        Me.userfavrank2.Size = New System.Drawing.Size(60, 26)
        Me.userfavrank2.TabIndex = 635
        Me.userfavrank2.Value = 1
        'userfavop2
        Me.userfavop2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavop2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavop2.FormattingEnabled = True
        Me.userfavop2.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.userfavop2.Location = New System.Drawing.Point(352, 10)
        Me.userfavop2.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.userfavop2.Name = "userfavop2"
        Me.userfavop2.Size = New System.Drawing.Size(40, 26)
        Me.userfavop2.TabIndex = 635
        Me.userfavop2.Text = "="
        'userfavrank
        Me.userfavrank.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.userfavrank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavrank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userfavrank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavrank.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavrank.Location = New System.Drawing.Point(272, 10)
        Me.userfavrank.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.userfavrank.MaxValue = 100
        Me.userfavrank.MinValue = 1
        Me.userfavrank.Name = "userfavrank"
        Me.userfavrank.ShowUpDown = True
        Me.userfavrank.Size = New System.Drawing.Size(60, 26)
        Me.userfavrank.TabIndex = 514
        Me.userfavrank.Value = 1
        'LabelX25
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(3, 3)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(211, 39)
        Me.LabelX25.TabIndex = 511
        Me.LabelX25.Text = "Win Market Favourite Ranking :"
        'userfavop
        Me.userfavop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavop.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavop.FormattingEnabled = True
        Me.userfavop.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.userfavop.Location = New System.Drawing.Point(222, 10)
        Me.userfavop.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.userfavop.Name = "userfavop"
        Me.userfavop.Size = New System.Drawing.Size(40, 26)
        Me.userfavop.TabIndex = 507
        Me.userfavop.Text = "="
        'PanelEx99
        Me.PanelEx99.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx99.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel51.SetColumnSpan(Me.PanelEx99, 3)
        Me.PanelEx99.Controls.Add(Me.LabelX66)
        Me.PanelEx99.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx99.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx99.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx99.Name = "PanelEx99"
        Me.PanelEx99.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx99.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx99.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx99.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx99.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx99.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx99.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx99.Style.GradientAngle = 90
        Me.PanelEx99.TabIndex = 0
        'LabelX66
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX66.ForeColor = System.Drawing.Color.White
        Me.LabelX66.Location = New System.Drawing.Point(0, 0)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.PaddingLeft = 5
        Me.LabelX66.Size = New System.Drawing.Size(517, 25)
        Me.LabelX66.TabIndex = 0
        Me.LabelX66.Text = "Favourite Ranking of the Selection"
        'PanelEx100
        Me.PanelEx100.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx100.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx100.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx100.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx100.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx100.Name = "PanelEx100"
        Me.PanelEx100.Size = New System.Drawing.Size(1, 151)
        Me.PanelEx100.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx100.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx100.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx100.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx100.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx100.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx100.Style.GradientAngle = 90
        Me.PanelEx100.TabIndex = 1
        'PanelEx101
        Me.PanelEx101.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx101.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx101.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx101.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx101.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx101.Name = "PanelEx101"
        Me.PanelEx101.Size = New System.Drawing.Size(1, 151)
        Me.PanelEx101.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx101.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx101.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx101.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx101.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx101.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx101.Style.GradientAngle = 90
        Me.PanelEx101.TabIndex = 2
        'PanelEx102
        Me.PanelEx102.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx102.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx102.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx102.Location = New System.Drawing.Point(1, 176)
        Me.PanelEx102.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx102.Name = "PanelEx102"
        Me.PanelEx102.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx102.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx102.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx102.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx102.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx102.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx102.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx102.Style.GradientAngle = 90
        Me.PanelEx102.TabIndex = 3
        'SuperTabItem10
        Me.SuperTabItem10.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem10.GlobalItem = False
        Me.SuperTabItem10.Name = "SuperTabItem10"
        Me.SuperTabItem10.Symbol = ChrW(&HF162)
        Me.SuperTabItem10.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem10.SymbolSize = 11.0!
        Me.SuperTabItem10.Text = "Fav. Ranking"
        'SuperTabControlPanel12
        Me.SuperTabControlPanel12.Controls.Add(Me.Panel59)
        Me.SuperTabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel12.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel12.Name = "SuperTabControlPanel12"
        Me.SuperTabControlPanel12.Size = New System.Drawing.Size(547, 200)
        Me.SuperTabControlPanel12.TabIndex = 0
        Me.SuperTabControlPanel12.TabItem = Me.SuperTabItem6
        'Panel59
        Me.Panel59.Controls.Add(Me.TableLayoutPanel85)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel59.Size = New System.Drawing.Size(547, 200)
        Me.Panel59.TabIndex = 2
        'TableLayoutPanel85
        Me.TableLayoutPanel85.ColumnCount = 3
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel85.Controls.Add(Me.Panel60, 1, 1)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx160, 0, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx161, 0, 1)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx162, 2, 1)
        Me.TableLayoutPanel85.Controls.Add(Me.PanelEx163, 1, 2)
        Me.TableLayoutPanel85.Location = New System.Drawing.Point(15, 35)
        Me.TableLayoutPanel85.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        Me.TableLayoutPanel85.RowCount = 3
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel85.Size = New System.Drawing.Size(517, 111)
        Me.TableLayoutPanel85.TabIndex = 520
        'Panel60
        Me.Panel60.BackColor = System.Drawing.Color.White
        Me.Panel60.Controls.Add(Me.TableLayoutPanel93)
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel60.Location = New System.Drawing.Point(1, 25)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(515, 85)
        Me.Panel60.TabIndex = 0
        'TableLayoutPanel93
        Me.TableLayoutPanel93.ColumnCount = 5
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel93.Controls.Add(Me.usteamticksv, 4, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.usteamv, 3, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.usteamopv, 2, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.usteamonc, 0, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.LabelX126, 1, 0)
        Me.TableLayoutPanel93.Location = New System.Drawing.Point(10, 19)
        Me.TableLayoutPanel93.Name = "TableLayoutPanel93"
        Me.TableLayoutPanel93.RowCount = 1
        Me.TableLayoutPanel93.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel93.Size = New System.Drawing.Size(501, 44)
        Me.TableLayoutPanel93.TabIndex = 533
        'usteamticksv
        Me.usteamticksv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usteamticksv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usteamticksv.FormattingEnabled = True
        Me.usteamticksv.Items.AddRange(New Object() {"Ticks", "Percent"})
        Me.usteamticksv.Location = New System.Drawing.Point(390, 10)
        Me.usteamticksv.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.usteamticksv.Name = "usteamticksv"
        Me.usteamticksv.Size = New System.Drawing.Size(106, 25)
        Me.usteamticksv.TabIndex = 535
        Me.usteamticksv.Text = "Ticks"
        'usteamv
        Me.usteamv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.usteamv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usteamv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.usteamv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usteamv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usteamv.Location = New System.Drawing.Point(328, 10)
        Me.usteamv.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.usteamv.MaxValue = 1000
        Me.usteamv.MinValue = 0
        Me.usteamv.Name = "usteamv"
        Me.usteamv.ShowUpDown = True
        Me.usteamv.Size = New System.Drawing.Size(54, 26)
        Me.usteamv.TabIndex = 526
        Me.usteamv.Value = 5
        'usteamopv
        Me.usteamopv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usteamopv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usteamopv.FormattingEnabled = True
        Me.usteamopv.Items.AddRange(New Object() {"<= From Highest High", ">= From Lowest Low"})
        Me.usteamopv.Location = New System.Drawing.Point(140, 10)
        Me.usteamopv.Margin = New System.Windows.Forms.Padding(5, 10, 5, 10)
        Me.usteamopv.Name = "usteamopv"
        Me.usteamopv.Size = New System.Drawing.Size(180, 25)
        Me.usteamopv.TabIndex = 534
        Me.usteamopv.Text = "<= From Highest High"
        'usteamonc
        Me.usteamonc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usteamonc.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.usteamonc.BackgroundStyle.WordWrap = True
        Me.usteamonc.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.usteamonc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usteamonc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usteamonc.Location = New System.Drawing.Point(3, 3)
        Me.usteamonc.Name = "usteamonc"
        Me.usteamonc.Size = New System.Drawing.Size(29, 38)
        Me.usteamonc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usteamonc.TabIndex = 522
        'LabelX126
        Me.LabelX126.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX126.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX126.Location = New System.Drawing.Point(35, 0)
        Me.LabelX126.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX126.Name = "LabelX126"
        Me.LabelX126.Size = New System.Drawing.Size(100, 44)
        Me.LabelX126.TabIndex = 523
        Me.LabelX126.Text = "Selection Odds"
        Me.LabelX126.WordWrap = True
        'PanelEx160
        Me.PanelEx160.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx160.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel85.SetColumnSpan(Me.PanelEx160, 3)
        Me.PanelEx160.Controls.Add(Me.TableLayoutPanel98)
        Me.PanelEx160.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx160.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx160.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx160.Name = "PanelEx160"
        Me.PanelEx160.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx160.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx160.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx160.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx160.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx160.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx160.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx160.Style.GradientAngle = 90
        Me.PanelEx160.TabIndex = 0
        'TableLayoutPanel98
        Me.TableLayoutPanel98.ColumnCount = 2
        Me.TableLayoutPanel98.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel98.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel98.Controls.Add(Me.PanelEx181, 1, 0)
        Me.TableLayoutPanel98.Controls.Add(Me.LabelX114, 0, 0)
        Me.TableLayoutPanel98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel98.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel98.Name = "TableLayoutPanel98"
        Me.TableLayoutPanel98.RowCount = 1
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel98.Size = New System.Drawing.Size(517, 25)
        Me.TableLayoutPanel98.TabIndex = 534
        'PanelEx181
        Me.PanelEx181.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx181.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx181.Controls.Add(Me.ButtonX13)
        Me.PanelEx181.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx181.Location = New System.Drawing.Point(450, 3)
    End Sub

End Class
