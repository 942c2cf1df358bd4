Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Charting

Partial Class hunter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'ButtonX21
        '
        Me.ButtonX21.AutoExpandOnClick = True
        Me.ButtonX21.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX21.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(114, 32)
        Me.ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX21.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem12, Me.ButtonItem13})
        Me.ButtonX21.Symbol = ChrW(61459)
        Me.ButtonX21.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX21.SymbolSize = 16.0!
        Me.ButtonX21.TabIndex = 0
        Me.ButtonX21.Text = "Group Admin"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Symbol = ChrW(61564)
        Me.ButtonItem1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem1.SymbolSize = 14.0!
        Me.ButtonItem1.Text = "Add New Group"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Symbol = ChrW(61460)
        Me.ButtonItem2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem2.SymbolSize = 14.0!
        Me.ButtonItem2.Text = "Delete Selected Group"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.GlobalItem = False
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Symbol = ChrW(61897)
        Me.ButtonItem12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem12.SymbolSize = 14.0!
        Me.ButtonItem12.Text = "Import from XML"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.GlobalItem = False
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Symbol = ChrW(61897)
        Me.ButtonItem13.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonItem13.SymbolSize = 14.0!
        Me.ButtonItem13.Text = "Export Selected Group to XML"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.BackColor = System.Drawing.Color.White
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(243, 3)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(154, 32)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.Symbol = "57747"
        Me.ButtonX3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX3.SymbolSize = 15.0!
        Me.ButtonX3.TabIndex = 683
        Me.ButtonX3.Text = "Query Auto Schedule"
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.ButtonX2)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Location = New System.Drawing.Point(4, 101)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(115, 45)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 676
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(115, 45)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = ChrW(61537)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.SymbolSize = 14.0!
        Me.ButtonX2.TabIndex = 517
        Me.ButtonX2.Text = "Load Selected Query"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.SuperTabControl1, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Panel5, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx1, 1, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 312.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(1004, 723)
        Me.TableLayoutPanel9.TabIndex = 686
        '
        'SuperTabControl1
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(5, 350)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 1
        Me.SuperTabControl1.Size = New System.Drawing.Size(994, 372)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 683
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2})
        Me.SuperTabControl1.TabsVisible = False
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.TableLayoutPanel15)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 27)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(994, 345)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(994, 345)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Live"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.TableLayoutPanel16)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 27)
        Me.SuperTabControlPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(994, 345)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.TableLayoutPanel20, 0, 2)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 3
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(994, 345)
        Me.TableLayoutPanel16.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(994, 115)
        Me.Panel7.TabIndex = 657
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Panel9, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx6, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx15, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx27, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.PanelEx28, 1, 2)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 3
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(994, 115)
        Me.TableLayoutPanel17.TabIndex = 673
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(1, 25)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(992, 89)
        Me.Panel9.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TableLayoutPanel27)
        Me.Panel10.Controls.Add(Me.zg2)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel26)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel25)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel24)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel18)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(992, 89)
        Me.Panel10.TabIndex = 0
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 1
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.dupc, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX22, 0, 0)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(731, 4)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 2
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(76, 54)
        Me.TableLayoutPanel27.TabIndex = 534
        '
        'dupc
        '
        Me.dupc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dupc.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.dupc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dupc.Location = New System.Drawing.Point(5, 23)
        Me.dupc.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.dupc.Name = "dupc"
        Me.dupc.Size = New System.Drawing.Size(70, 30)
        Me.dupc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dupc.TabIndex = 529
        Me.dupc.Text = "Remove"
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(0, 0)
        Me.LabelX22.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(76, 22)
        Me.LabelX22.TabIndex = 530
        Me.LabelX22.Text = "Duplicates"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'zg2
        '
        Me.zg2.BackColor = System.Drawing.Color.White
        Me.zg2.Location = New System.Drawing.Point(509, 59)
        Me.zg2.Margin = New System.Windows.Forms.Padding(0)
        Me.zg2.Name = "zg2"
        Me.zg2.ScrollGrace = 0.0R
        Me.zg2.ScrollMaxX = 0.0R
        Me.zg2.ScrollMaxY = 0.0R
        Me.zg2.ScrollMaxY2 = 0.0R
        Me.zg2.ScrollMinX = 0.0R
        Me.zg2.ScrollMinY = 0.0R
        Me.zg2.ScrollMinY2 = 0.0R
        Me.zg2.Size = New System.Drawing.Size(479, 28)
        Me.zg2.TabIndex = 533
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.LabelX29, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.LabelX30, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.comvalue, 1, 1)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(816, 4)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(171, 54)
        Me.TableLayoutPanel26.TabIndex = 532
        '
        'LabelX29
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel26.SetColumnSpan(Me.LabelX29, 2)
        Me.LabelX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(0, 0)
        Me.LabelX29.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(171, 22)
        Me.LabelX29.TabIndex = 521
        Me.LabelX29.Text = "Commission on Profit %"
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX30
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(3, 25)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(82, 26)
        Me.LabelX30.TabIndex = 519
        Me.LabelX30.Text = "Commission %"
        '
        'comvalue
        '
        Me.comvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.comvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.comvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comvalue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comvalue.Increment = 0.01R
        Me.comvalue.Location = New System.Drawing.Point(91, 25)
        Me.comvalue.MaxValue = 20.0R
        Me.comvalue.MinValue = 0R
        Me.comvalue.Name = "comvalue"
        Me.comvalue.ShowUpDown = True
        Me.comvalue.Size = New System.Drawing.Size(77, 25)
        Me.comvalue.TabIndex = 528
        Me.comvalue.Value = 1.0R
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 4
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.userfavrank2, 3, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.userfavop2, 2, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.userfavop, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.userfavrank, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX25, 0, 0)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(509, 4)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(214, 54)
        Me.TableLayoutPanel25.TabIndex = 531
        '
        'userfavrank2
        '
        Me.userfavrank2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.userfavrank2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavrank2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userfavrank2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavrank2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavrank2.Location = New System.Drawing.Point(160, 25)
        Me.userfavrank2.MaxValue = 100
        Me.userfavrank2.MinValue = 1
        Me.userfavrank2.Name = "userfavrank2"
        Me.userfavrank2.ShowUpDown = True
        Me.userfavrank2.Size = New System.Drawing.Size(51, 25)
        Me.userfavrank2.TabIndex = 535
        Me.userfavrank2.Value = 1
        '
        'userfavop2
        '
        Me.userfavop2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavop2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavop2.FormattingEnabled = True
        Me.userfavop2.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.userfavop2.Location = New System.Drawing.Point(110, 25)
        Me.userfavop2.Name = "userfavop2"
        Me.userfavop2.Size = New System.Drawing.Size(44, 24)
        Me.userfavop2.TabIndex = 535
        Me.userfavop2.Text = "="
        '
        'userfavop
        '
        Me.userfavop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavop.FormattingEnabled = True
        Me.userfavop.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.userfavop.Location = New System.Drawing.Point(3, 25)
        Me.userfavop.Name = "userfavop"
        Me.userfavop.Size = New System.Drawing.Size(44, 24)
        Me.userfavop.TabIndex = 507
        Me.userfavop.Text = "="
        '
        'userfavrank
        '
        Me.userfavrank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.userfavrank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.userfavrank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.userfavrank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userfavrank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userfavrank.Location = New System.Drawing.Point(53, 25)
        Me.userfavrank.MaxValue = 100
        Me.userfavrank.MinValue = 1
        Me.userfavrank.Name = "userfavrank"
        Me.userfavrank.ShowUpDown = True
        Me.userfavrank.Size = New System.Drawing.Size(51, 25)
        Me.userfavrank.TabIndex = 533
        Me.userfavrank.Value = 1
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel25.SetColumnSpan(Me.LabelX25, 4)
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.ForeColor = System.Drawing.Color.Black
        Me.LabelX25.Location = New System.Drawing.Point(0, 0)
        Me.LabelX25.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(214, 22)
        Me.LabelX25.TabIndex = 511
        Me.LabelX25.Text = "Favourite Ranking (BSP) (1-10) "
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 3
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.useplacec, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.maxodds2, 2, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX19, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX18, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.minodds2, 1, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.minodds, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.maxodds, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX13, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelX20, 0, 0)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(283, 4)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 3
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(221, 82)
        Me.TableLayoutPanel24.TabIndex = 530
        '
        'useplacec
        '
        Me.useplacec.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useplacec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.useplacec.Location = New System.Drawing.Point(3, 55)
        Me.useplacec.Name = "useplacec"
        Me.useplacec.Size = New System.Drawing.Size(52, 24)
        Me.useplacec.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.useplacec.TabIndex = 694
        Me.useplacec.Text = "Place"
        '
        'maxodds2
        '
        Me.maxodds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxodds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxodds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxodds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxodds2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxodds2.Increment = 0.01R
        Me.maxodds2.Location = New System.Drawing.Point(143, 55)
        Me.maxodds2.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.maxodds2.MaxValue = 1000.0R
        Me.maxodds2.MinValue = 1.01R
        Me.maxodds2.Name = "maxodds2"
        Me.maxodds2.ShowUpDown = True
        Me.maxodds2.Size = New System.Drawing.Size(77, 25)
        Me.maxodds2.TabIndex = 535
        Me.maxodds2.Value = 1000.0R
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(140, 0)
        Me.LabelX19.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(82, 22)
        Me.LabelX19.TabIndex = 520
        Me.LabelX19.Text = "<= Max Odds"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(58, 0)
        Me.LabelX18.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(82, 22)
        Me.LabelX18.TabIndex = 519
        Me.LabelX18.Text = "Min Odds >="
        '
        'minodds2
        '
        Me.minodds2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minodds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minodds2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minodds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minodds2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minodds2.Increment = 0.01R
        Me.minodds2.Location = New System.Drawing.Point(60, 55)
        Me.minodds2.Margin = New System.Windows.Forms.Padding(2, 3, 3, 3)
        Me.minodds2.MaxValue = 1000.0R
        Me.minodds2.MinValue = 1.01R
        Me.minodds2.Name = "minodds2"
        Me.minodds2.ShowUpDown = True
        Me.minodds2.Size = New System.Drawing.Size(77, 25)
        Me.minodds2.TabIndex = 535
        Me.minodds2.Value = 1.01R
        '
        'minodds
        '
        Me.minodds.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minodds.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minodds.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minodds.Increment = 0.01R
        Me.minodds.Location = New System.Drawing.Point(60, 25)
        Me.minodds.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.minodds.MaxValue = 1000.0R
        Me.minodds.MinValue = 0R
        Me.minodds.Name = "minodds"
        Me.minodds.ShowUpDown = True
        Me.minodds.Size = New System.Drawing.Size(78, 25)
        Me.minodds.TabIndex = 18
        Me.minodds.Value = 1.01R
        '
        'maxodds
        '
        Me.maxodds.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxodds.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxodds.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxodds.Increment = 0.01R
        Me.maxodds.Location = New System.Drawing.Point(142, 25)
        Me.maxodds.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.maxodds.MaxValue = 1000.0R
        Me.maxodds.MinValue = 1.01R
        Me.maxodds.Name = "maxodds"
        Me.maxodds.ShowUpDown = True
        Me.maxodds.Size = New System.Drawing.Size(78, 25)
        Me.maxodds.TabIndex = 518
        Me.maxodds.Value = 1000.0R
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(0, 22)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(58, 30)
        Me.LabelX13.TabIndex = 522
        Me.LabelX13.Text = "Win"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(3, 3)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(52, 16)
        Me.LabelX20.TabIndex = 695
        Me.LabelX20.Text = "BSP"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX16, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.DateTimePicker2, 1, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.whichdata, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX17, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.DateTimePicker1, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX33, 0, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(2, 3)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(275, 84)
        Me.TableLayoutPanel18.TabIndex = 529
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Location = New System.Drawing.Point(3, 27)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(69, 24)
        Me.LabelX16.TabIndex = 516
        Me.LabelX16.Text = "Date From :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(78, 57)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(194, 25)
        Me.DateTimePicker2.TabIndex = 17
        Me.DateTimePicker2.Value = New Date(2018, 9, 14, 0, 0, 0, 0)
        '
        'whichdata
        '
        Me.whichdata.DisplayMember = "Text"
        Me.whichdata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whichdata.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.whichdata.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.whichdata.DropDownWidth = 200
        Me.whichdata.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whichdata.FormattingEnabled = True
        Me.whichdata.ItemHeight = 17
        Me.whichdata.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem4, Me.ComboItem2, Me.ComboItem3})
        Me.whichdata.Location = New System.Drawing.Point(75, 0)
        Me.whichdata.Margin = New System.Windows.Forms.Padding(0)
        Me.whichdata.Name = "whichdata"
        Me.whichdata.Size = New System.Drawing.Size(200, 23)
        Me.whichdata.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.whichdata.TabIndex = 518
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Full Data - Last 6 Months"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Abbrev Data (Jan 23 - Now)"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Abbrev. Data (Jan 21-Dec 22)"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Abbrev. Data (Oct 19-Dec 20)"
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Location = New System.Drawing.Point(3, 57)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(69, 24)
        Me.LabelX17.TabIndex = 517
        Me.LabelX17.Text = "Date To :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(78, 27)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(194, 25)
        Me.DateTimePicker1.TabIndex = 16
        Me.DateTimePicker1.Value = New Date(2018, 9, 13, 0, 0, 0, 0)
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(1, 1)
        Me.LabelX33.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(73, 22)
        Me.LabelX33.TabIndex = 519
        Me.LabelX33.Text = "Date Range :"
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel17.SetColumnSpan(Me.PanelEx6, 3)
        Me.PanelEx6.Controls.Add(Me.TableLayoutPanel23)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(994, 25)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 0
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 5
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.ButtonX14, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX23, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.ButtonX7, 4, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(994, 25)
        Me.TableLayoutPanel23.TabIndex = 137
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.ButtonX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX14.Location = New System.Drawing.Point(805, 1)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(98, 23)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.Symbol = ChrW(61460)
        Me.ButtonX14.SymbolColor = System.Drawing.Color.White
        Me.ButtonX14.SymbolSize = 14.0!
        Me.ButtonX14.TabIndex = 4
        Me.ButtonX14.Text = "Reset Below"
        Me.ButtonX14.TextColor = System.Drawing.Color.White
        Me.ButtonX14.Tooltip = "Reset Back Test Additional Criteria Settings Below"
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.ForeColor = System.Drawing.Color.White
        Me.LabelX23.Location = New System.Drawing.Point(190, 0)
        Me.LabelX23.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.PaddingLeft = 5
        Me.LabelX23.Size = New System.Drawing.Size(614, 25)
        Me.LabelX23.TabIndex = 0
        Me.LabelX23.Text = "Back Test Mode Additional Criteria"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Location = New System.Drawing.Point(955, 1)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(38, 23)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.Symbol = ChrW(61768)
        Me.ButtonX7.SymbolColor = System.Drawing.Color.White
        Me.ButtonX7.SymbolSize = 14.0!
        Me.ButtonX7.TabIndex = 1
        Me.ButtonX7.Tooltip = "Copy Back Test Criteria to Notes Field"
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx15.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(1, 89)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx15.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 1
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(993, 25)
        Me.PanelEx27.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(1, 89)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx27.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 2
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(1, 114)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(992, 1)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx28.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    End Sub

End Class
