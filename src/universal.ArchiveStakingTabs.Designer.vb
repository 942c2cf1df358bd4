Partial Class universal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        Dim SuperTabItemColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemColorTable()
        Dim SuperTabColorStates1 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Dim SuperTabItemColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemColorTable()
        Dim SuperTabColorStates2 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Dim SuperTabPanelColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable()
        Dim SuperTabPanelItemColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Dim SuperTabItemColorTable3 As DevComponents.DotNetBar.Rendering.SuperTabItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemColorTable()
        Dim SuperTabColorStates3 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable3 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Dim SuperTabLinearGradientColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Dim SuperTabColorStates4 As DevComponents.DotNetBar.Rendering.SuperTabColorStates = New DevComponents.DotNetBar.Rendering.SuperTabColorStates()
        Dim SuperTabItemStateColorTable4 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Dim SuperTabItemStateColorTable5 As DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabItemStateColorTable()
        Me.resumeupdateprofit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resumeupdateprofit.Enabled = False
        Me.resumeupdateprofit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resumeupdateprofit.Location = New System.Drawing.Point(317, 1)
        Me.resumeupdateprofit.Margin = New System.Windows.Forms.Padding(8, 1, 8, 1)
        Me.resumeupdateprofit.Name = "resumeupdateprofit"
        Me.resumeupdateprofit.Size = New System.Drawing.Size(114, 32)
        Me.resumeupdateprofit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.resumeupdateprofit.TabIndex = 521
        Me.resumeupdateprofit.Text = "Update ONLY if Session in Profit"
        '
        'resumeupdate
        '
        Me.resumeupdate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resumeupdate.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.resumeupdate.BackgroundStyle.WordWrap = True
        Me.resumeupdate.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.resumeupdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resumeupdate.Enabled = False
        Me.resumeupdate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resumeupdate.Location = New System.Drawing.Point(8, 1)
        Me.resumeupdate.Margin = New System.Windows.Forms.Padding(8, 1, 8, 1)
        Me.resumeupdate.Name = "resumeupdate"
        Me.resumeupdate.Size = New System.Drawing.Size(293, 32)
        Me.resumeupdate.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.resumeupdate.TabIndex = 510
        Me.resumeupdate.Text = "During the Reset - Update Linked Staking Plan Start Bank with Previous Cumulative " &
    "Total"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(280, 3)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(181, 62)
        Me.LabelX8.TabIndex = 509
        Me.LabelX8.Text = "Switch System Off and On at scheduled time,  IF connected to Gruss (Resets the Se" &
    "ssion). "
        Me.LabelX8.WordWrap = True
        '
        'resumecheck
        '
        Me.resumecheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resumecheck.Location = New System.Drawing.Point(464, 22)
        Me.resumecheck.Name = "resumecheck"
        Me.resumecheck.Size = New System.Drawing.Size(70, 24)
        Me.resumecheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.resumecheck.TabIndex = 508
        '
        'Panel33
        '
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(986, 0)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1, 68)
        Me.Panel33.TabIndex = 480
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Symbol = ChrW(&HF021)
        Me.SuperTabItem4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem4.SymbolSize = 14.0!
        SuperTabItemStateColorTable1.InnerBorder = System.Drawing.Color.Transparent
        SuperTabItemStateColorTable1.OuterBorder = System.Drawing.Color.LightSteelBlue
        SuperTabColorStates1.Selected = SuperTabItemStateColorTable1
        SuperTabItemColorTable1.Default = SuperTabColorStates1
        Me.SuperTabItem4.TabColor = SuperTabItemColorTable1
        Me.SuperTabItem4.Text = "Daily Refresh"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.PanelEx19)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 34)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(984, 70)
        Me.SuperTabControlPanel2.TabIndex = 1
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx19.Controls.Add(Me.PanelEx20)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx19.Size = New System.Drawing.Size(984, 70)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx19.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx19.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 459
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx20.Controls.Add(Me.TableLayoutPanel6)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(984, 68)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx20.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx20.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 0
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 930.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Line6, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel14, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel15, 2, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(984, 68)
        Me.TableLayoutPanel6.TabIndex = 471
        '
        'Line6
        '
        Me.Line6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line6.Location = New System.Drawing.Point(931, 6)
        Me.Line6.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(4, 56)
        Me.Line6.TabIndex = 35
        Me.Line6.Text = "Line6"
        Me.Line6.VerticalLine = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.PanelEx37)
        Me.Panel14.Controls.Add(Me.PanelEx36)
        Me.Panel14.Controls.Add(Me.LabelX1)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel14.Size = New System.Drawing.Size(930, 68)
        Me.Panel14.TabIndex = 36
        '
        'PanelEx37
        '
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx37.Controls.Add(Me.ButtonX17)
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Location = New System.Drawing.Point(592, 11)
        Me.PanelEx37.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx37.Size = New System.Drawing.Size(321, 46)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 514
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX17.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX17.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(319, 44)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX17.Symbol = ChrW(&HF1C0)
        Me.ButtonX17.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX17.SymbolSize = 15.0!
        Me.ButtonX17.TabIndex = 371
        Me.ButtonX17.Text = "Archive Current Series and Update Linked Staking Plan Start Bank with Previous Cu" &
    "mulative Total"
        '
        'PanelEx36
        '
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx36.Controls.Add(Me.ButtonX4)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Location = New System.Drawing.Point(328, 11)
        Me.PanelEx36.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx36.Size = New System.Drawing.Size(236, 46)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 510
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(234, 44)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX4.Symbol = ChrW(&HF1C0)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 15.0!
        Me.ButtonX4.TabIndex = 370
        Me.ButtonX4.Text = "Archive Current Series. Leave all Other Settings Alone"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(1, 1)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(310, 66)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "This will clear any bets in the table below. Note - The bets are NOT deleted, but " &
    "are now accessed through the Historical Bet Ledger on the main screen.  "
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX1.WordWrap = True
        '
        'Panel15
        '
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(936, 0)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(48, 68)
        Me.Panel15.TabIndex = 37
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Symbol = ChrW(&HF1C0)
        Me.SuperTabItem2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem2.SymbolSize = 14.0!
        SuperTabItemStateColorTable2.InnerBorder = System.Drawing.Color.Transparent
        SuperTabItemStateColorTable2.OuterBorder = System.Drawing.Color.LightSteelBlue
        SuperTabColorStates2.Selected = SuperTabItemStateColorTable2
        SuperTabItemColorTable2.Default = SuperTabColorStates2
        Me.SuperTabItem2.TabColor = SuperTabItemColorTable2
        Me.SuperTabItem2.Text = "Archive Series"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.CanvasColor = System.Drawing.Color.Empty
        Me.SuperTabControlPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 34)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        SuperTabLinearGradientColorTable1.AdaptiveGradient = New System.Nullable(Of Boolean)(False)
        SuperTabLinearGradientColorTable1.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabPanelItemColorTable1.Background = SuperTabLinearGradientColorTable1
        SuperTabPanelItemColorTable1.InnerBorder = System.Drawing.Color.Transparent
        SuperTabPanelItemColorTable1.OuterBorder = System.Drawing.SystemColors.GradientActiveCaption
        SuperTabPanelColorTable1.Default = SuperTabPanelItemColorTable1
        Me.SuperTabControlPanel1.PanelColor = SuperTabPanelColorTable1
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(984, 70)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.PanelEx2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx1.Size = New System.Drawing.Size(984, 70)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx2.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(984, 68)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 12
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 265.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Line20, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line18, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line1, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel17, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel18, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line9, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel19, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel32, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel34, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel37, 8, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(984, 68)
        Me.TableLayoutPanel2.TabIndex = 465
        '
        'Line20
        '
        Me.Line20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line20.Location = New System.Drawing.Point(897, 6)
        Me.Line20.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(2, 56)
        Me.Line20.TabIndex = 506
        Me.Line20.Text = "Line20"
        Me.Line20.VerticalLine = True
        '
        'Line18
        '
        Me.Line18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line18.Location = New System.Drawing.Point(693, 6)
        Me.Line18.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(2, 56)
        Me.Line18.TabIndex = 510
        Me.Line18.Text = "Line18"
        Me.Line18.VerticalLine = True
        '
        'Line1
        '
        Me.Line1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(539, 6)
        Me.Line1.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(2, 56)
        Me.Line1.TabIndex = 483
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.PanelEx13)
        Me.Panel17.Controls.Add(Me.Label25)
        Me.Panel17.Controls.Add(Me.LabelX4)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(265, 68)
        Me.Panel17.TabIndex = 0
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx13.Controls.Add(Me.currentplanbutton)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Location = New System.Drawing.Point(131, 11)
        Me.PanelEx13.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelEx13.Size = New System.Drawing.Size(130, 30)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 397
        Me.PanelEx13.Text = "PanelEx13"
        '
        'currentplanbutton
        '
        Me.currentplanbutton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.currentplanbutton.BackColor = System.Drawing.Color.Transparent
        Me.currentplanbutton.BackgroundImage = CType(resources.GetObject("currentplanbutton.BackgroundImage"), System.Drawing.Image)
        Me.currentplanbutton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.currentplanbutton.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.currentplanbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.currentplanbutton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentplanbutton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.currentplanbutton.ImageTextSpacing = 10
        Me.currentplanbutton.Location = New System.Drawing.Point(2, 2)
        Me.currentplanbutton.Name = "currentplanbutton"
        Me.currentplanbutton.Size = New System.Drawing.Size(126, 26)
        Me.currentplanbutton.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.currentplanbutton.TabIndex = 365
        Me.currentplanbutton.Text = " Level"
        Me.currentplanbutton.TextColor = System.Drawing.Color.White
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(117, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 12)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Linked"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(5, 8)
        Me.LabelX4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(124, 33)
        Me.LabelX4.TabIndex = 366
        Me.LabelX4.Text = "Linked Staking Plan :"
        Me.LabelX4.WordWrap = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.PanelEx35)
        Me.Panel18.Controls.Add(Me.Label1)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(269, 0)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(140, 68)
        Me.Panel18.TabIndex = 1
        '
        'PanelEx35
        '
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx35.Controls.Add(Me.ButtonX1)
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Location = New System.Drawing.Point(6, 11)
        Me.PanelEx35.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx35.Size = New System.Drawing.Size(129, 36)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 506
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.White
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX1.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(127, 34)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX1.Symbol = ChrW(&HF044)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Edit Staking Plan Settings"
        Me.ButtonX1.TextColor = System.Drawing.Color.Black
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Line9
        '
        Me.Line9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line9.Location = New System.Drawing.Point(410, 6)
        Me.Line9.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(2, 56)
        Me.Line9.TabIndex = 466
        Me.Line9.Text = "Line9"
        Me.Line9.VerticalLine = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label3)
        Me.Panel19.Controls.Add(Me.resultscomonoff)
        Me.Panel19.Controls.Add(Me.resultscomvalue)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(413, 0)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(125, 68)
        Me.Panel19.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 11)
        Me.Label3.TabIndex = 482
        Me.Label3.Text = "Commission"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultscomonoff
        '
        Me.resultscomonoff.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resultscomonoff.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.resultscomonoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultscomonoff.Location = New System.Drawing.Point(7, 5)
        Me.resultscomonoff.Name = "resultscomonoff"
        Me.resultscomonoff.Size = New System.Drawing.Size(114, 19)
        Me.resultscomonoff.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.resultscomonoff.TabIndex = 479
        Me.resultscomonoff.Text = "Use Commission"
        '
        'resultscomvalue
        '
        Me.resultscomvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.resultscomvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resultscomvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.resultscomvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultscomvalue.Increment = 0.1R
        Me.resultscomvalue.Location = New System.Drawing.Point(7, 28)
        Me.resultscomvalue.Margin = New System.Windows.Forms.Padding(1)
        Me.resultscomvalue.MaxValue = 100.0R
        Me.resultscomvalue.MinValue = 0R
        Me.resultscomvalue.Name = "resultscomvalue"
        Me.resultscomvalue.ShowUpDown = True
        Me.resultscomvalue.Size = New System.Drawing.Size(59, 26)
        Me.resultscomvalue.TabIndex = 481
        Me.resultscomvalue.Value = 5.5R
        '
        'Line8
        '
        Me.Line8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line8.Location = New System.Drawing.Point(266, 6)
        Me.Line8.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(2, 56)
        Me.Line8.TabIndex = 465
        Me.Line8.Text = "Line8"
        Me.Line8.VerticalLine = True
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label16)
        Me.Panel32.Controls.Add(Me.includecancelc)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(542, 0)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(150, 68)
        Me.Panel32.TabIndex = 484
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(36, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 12)
        Me.Label16.TabIndex = 481
        Me.Label16.Text = "Dutch Bets"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'includecancelc
        '
        Me.includecancelc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.includecancelc.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.includecancelc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.includecancelc.Location = New System.Drawing.Point(5, 5)
        Me.includecancelc.Margin = New System.Windows.Forms.Padding(0)
        Me.includecancelc.Name = "includecancelc"
        Me.includecancelc.Size = New System.Drawing.Size(140, 50)
        Me.includecancelc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.includecancelc.TabIndex = 480
        Me.includecancelc.Text = "Include Cancel, Lapsed and Voided Bets in all Dutch Bets"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.PanelEx40)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(900, 0)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(90, 68)
        Me.Panel34.TabIndex = 485
        '
        'PanelEx40
        '
        Me.PanelEx40.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx40.Controls.Add(Me.ButtonX22)
        Me.PanelEx40.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx40.Location = New System.Drawing.Point(6, 7)
        Me.PanelEx40.Name = "PanelEx40"
        Me.PanelEx40.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx40.Size = New System.Drawing.Size(75, 53)
        Me.PanelEx40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx40.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx40.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx40.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx40.Style.GradientAngle = 90
        Me.PanelEx40.TabIndex = 491
        '
        'ButtonX22
        '
        Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX22.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX22.Image = CType(resources.GetObject("ButtonX22.Image"), System.Drawing.Image)
        Me.ButtonX22.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX22.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX22.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX22.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(73, 51)
        Me.ButtonX22.Symbol = ChrW(&HF0C7)
        Me.ButtonX22.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX22.SymbolSize = 15.0!
        Me.ButtonX22.TabIndex = 480
        Me.ButtonX22.Text = "Save All Changes"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label17)
        Me.Panel37.Controls.Add(Me.usesplitquickresult)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(698, 2)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(2, 2, 2, 0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(196, 66)
        Me.Panel37.TabIndex = 511
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(64, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 12)
        Me.Label17.TabIndex = 482
        Me.Label17.Text = "Split Bets"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usesplitquickresult
        '
        Me.usesplitquickresult.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usesplitquickresult.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.usesplitquickresult.Dock = System.Windows.Forms.DockStyle.Top
        Me.usesplitquickresult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usesplitquickresult.Location = New System.Drawing.Point(0, 0)
        Me.usesplitquickresult.Margin = New System.Windows.Forms.Padding(0)
        Me.usesplitquickresult.Name = "usesplitquickresult"
        Me.usesplitquickresult.Size = New System.Drawing.Size(196, 60)
        Me.usesplitquickresult.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.usesplitquickresult.TabIndex = 481
        Me.usesplitquickresult.Text = "Treat Place Part of Split Bet as a Win if Result is Still Outstanding and Win Par" &
    "t is Known to Have Won."
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.CloseButtonVisible = False
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Symbol = ChrW(&HF044)
        Me.SuperTabItem1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.SuperTabItem1.SymbolSize = 18.0!
        SuperTabLinearGradientColorTable2.AdaptiveGradient = New System.Nullable(Of Boolean)(False)
        SuperTabLinearGradientColorTable2.Colors = New System.Drawing.Color() {}
        SuperTabItemStateColorTable3.Background = SuperTabLinearGradientColorTable2
        SuperTabColorStates3.MouseOver = SuperTabItemStateColorTable3
        SuperTabItemColorTable3.Bottom = SuperTabColorStates3
        SuperTabItemStateColorTable4.CloseMarker = System.Drawing.Color.White
        SuperTabItemStateColorTable4.InnerBorder = System.Drawing.Color.White
        SuperTabItemStateColorTable4.OuterBorder = System.Drawing.Color.White
        SuperTabItemStateColorTable4.SelectionMarker = System.Drawing.Color.White
        SuperTabColorStates4.Normal = SuperTabItemStateColorTable4
        SuperTabItemStateColorTable5.InnerBorder = System.Drawing.Color.Transparent
        SuperTabItemStateColorTable5.OuterBorder = System.Drawing.Color.LightSteelBlue
        SuperTabColorStates4.Selected = SuperTabItemStateColorTable5
        SuperTabItemColorTable3.Default = SuperTabColorStates4
        Me.SuperTabItem1.TabColor = SuperTabItemColorTable3
        Me.SuperTabItem1.Text = "Staking Plans"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.PanelEx22)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(984, 104)
        Me.SuperTabControlPanel7.TabIndex = 4
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx22.Controls.Add(Me.PanelEx25)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx22.Size = New System.Drawing.Size(984, 104)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx22.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx22.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 462
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx25.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(984, 102)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx25.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx25.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 7
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Line14, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Line15, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Line16, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel25, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel26, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel27, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel28, 6, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(984, 102)
        Me.TableLayoutPanel4.TabIndex = 478
        '
        'Line14
        '
        Me.Line14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line14.Location = New System.Drawing.Point(833, 6)
        Me.Line14.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(4, 90)
        Me.Line14.TabIndex = 479
        Me.Line14.Text = "Line13"
        Me.Line14.VerticalLine = True
        '
        'Line15
        '
        Me.Line15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line15.Location = New System.Drawing.Point(547, 6)
        Me.Line15.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(4, 90)
        Me.Line15.TabIndex = 479
        Me.Line15.Text = "Line7"
        Me.Line15.VerticalLine = True
        '
        'Line16
        '
        Me.Line16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line16.Location = New System.Drawing.Point(271, 6)
        Me.Line16.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(4, 90)
        Me.Line16.TabIndex = 478
    End Sub
End Class
