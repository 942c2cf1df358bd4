Imports DevComponents.DotNetBar

Partial Class appsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appsettings))
        GroupPanel1.Style.CornerDiameter = 4
        GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        GroupPanel1.TabIndex = 696
        GroupPanel1.Text = "Global Target"
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.TableLayoutPanel11)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(184, 33)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 638
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.totalperv, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelX41, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(184, 33)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'totalperv
        '
        '
        '
        '
        Me.totalperv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.totalperv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totalperv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.totalperv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totalperv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalperv.Increment = 0.05R
        Me.totalperv.Location = New System.Drawing.Point(103, 3)
        Me.totalperv.MaxValue = 1000.0R
        Me.totalperv.MinValue = 0.05R
        Me.totalperv.Name = "totalperv"
        Me.totalperv.ShowUpDown = True
        Me.totalperv.Size = New System.Drawing.Size(78, 26)
        Me.totalperv.TabIndex = 405
        Me.totalperv.Value = 0.5R
        '
        'LabelX41
        '
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.ForeColor = System.Drawing.Color.Black
        Me.LabelX41.Location = New System.Drawing.Point(0, 0)
        Me.LabelX41.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(100, 33)
        Me.LabelX41.TabIndex = 413
        Me.LabelX41.Text = "% of Total "
        Me.LabelX41.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx26.Controls.Add(Me.ButtonX8)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Location = New System.Drawing.Point(4, 67)
        Me.PanelEx26.Margin = New System.Windows.Forms.Padding(5, 3, 3, 3)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx26.Size = New System.Drawing.Size(183, 25)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx26.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 415
        Me.PanelEx26.Text = "PanelEx26"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.BackColor = System.Drawing.Color.White
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(181, 23)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.Symbol = ChrW(&HF112)
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.SymbolSize = 16.0!
        Me.ButtonX8.TabIndex = 362
        Me.ButtonX8.Text = "Use as Global Target"
        Me.ButtonX8.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.totvalv)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Location = New System.Drawing.Point(32, 39)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(120, 25)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 642
        '
        'totvalv
        '
        '
        '
        '
        Me.totvalv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totvalv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totvalv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totvalv.Location = New System.Drawing.Point(0, 0)
        Me.totvalv.Margin = New System.Windows.Forms.Padding(0)
        Me.totvalv.Name = "totvalv"
        Me.totvalv.Size = New System.Drawing.Size(120, 25)
        Me.totvalv.TabIndex = 414
        Me.totvalv.Text = "0"
        Me.totvalv.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX42
        '
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX42.ForeColor = System.Drawing.Color.Black
        Me.LabelX42.Location = New System.Drawing.Point(10, 325)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(361, 65)
        Me.LabelX42.TabIndex = 672
        Me.LabelX42.Text = "<b>Automatic Update</b> - When enabled, the Global Target/Stop Loss Value will au" &
    "tomatically re-calculate and update at a set time each day (GMT Hours). (Gruss M" &
    "ust be Connected). "
        Me.LabelX42.WordWrap = True
        '
        'Line1
        '
        Me.Line1.ForeColor = System.Drawing.Color.Silver
        Me.Line1.Location = New System.Drawing.Point(378, 6)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(13, 464)
        Me.Line1.TabIndex = 671
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        '
        'useupdateglobalstoplossc
        '
        '
        '
        '
        Me.useupdateglobalstoplossc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useupdateglobalstoplossc.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.useupdateglobalstoplossc.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useupdateglobalstoplossc.Location = New System.Drawing.Point(9, 440)
        Me.useupdateglobalstoplossc.Name = "useupdateglobalstoplossc"
        Me.useupdateglobalstoplossc.Size = New System.Drawing.Size(242, 25)
        Me.useupdateglobalstoplossc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.useupdateglobalstoplossc.TabIndex = 670
        Me.useupdateglobalstoplossc.Text = "Update Global Stop Loss Value"
        '
        'useupdateglobaltargetc
        '
        '
        '
        '
        Me.useupdateglobaltargetc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useupdateglobaltargetc.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.useupdateglobaltargetc.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useupdateglobaltargetc.Location = New System.Drawing.Point(8, 410)
        Me.useupdateglobaltargetc.Name = "useupdateglobaltargetc"
        Me.useupdateglobaltargetc.Size = New System.Drawing.Size(239, 23)
        Me.useupdateglobaltargetc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.useupdateglobaltargetc.TabIndex = 668
        Me.useupdateglobaltargetc.Text = "Update Global Target Value "
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.ColumnCount = 3
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.updateglobalhoursv, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.updateglobalminutesv, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelX30, 1, 0)
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(260, 417)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 1
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(115, 40)
        Me.TableLayoutPanel37.TabIndex = 667
        '
        'updateglobalhoursv
        '
        '
        '
        '
        Me.updateglobalhoursv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.updateglobalhoursv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updateglobalhoursv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.updateglobalhoursv.DisplayFormat = "D2"
        Me.updateglobalhoursv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateglobalhoursv.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateglobalhoursv.Location = New System.Drawing.Point(3, 3)
        Me.updateglobalhoursv.MaxValue = 23
        Me.updateglobalhoursv.MinValue = 0
        Me.updateglobalhoursv.Name = "updateglobalhoursv"
        Me.updateglobalhoursv.ShowUpDown = True
        Me.updateglobalhoursv.Size = New System.Drawing.Size(46, 32)
        Me.updateglobalhoursv.TabIndex = 401
        Me.updateglobalhoursv.Value = 11
        '
        'updateglobalminutesv
        '
        '
        '
        '
        Me.updateglobalminutesv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.updateglobalminutesv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updateglobalminutesv.BackgroundStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateglobalminutesv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.updateglobalminutesv.DisplayFormat = "D2"
        Me.updateglobalminutesv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateglobalminutesv.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateglobalminutesv.Location = New System.Drawing.Point(65, 3)
        Me.updateglobalminutesv.MaxValue = 60
        Me.updateglobalminutesv.MinValue = -1
        Me.updateglobalminutesv.Name = "updateglobalminutesv"
        Me.updateglobalminutesv.ShowUpDown = True
        Me.updateglobalminutesv.Size = New System.Drawing.Size(47, 32)
        Me.updateglobalminutesv.TabIndex = 402
        '
        'LabelX30
        '
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(55, 3)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(4, 34)
        Me.LabelX30.TabIndex = 406
        Me.LabelX30.Text = ":"
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.useglobalstopcheck, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.daystopvalue, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(8, 263)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(367, 48)
        Me.TableLayoutPanel5.TabIndex = 406
        '
        'useglobalstopcheck
        '
        '
        '
        '
        Me.useglobalstopcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.useglobalstopcheck.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.useglobalstopcheck.BackgroundStyle.WordWrap = True
        Me.useglobalstopcheck.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.useglobalstopcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.useglobalstopcheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.useglobalstopcheck.Location = New System.Drawing.Point(3, 3)
        Me.useglobalstopcheck.Name = "useglobalstopcheck"
        Me.useglobalstopcheck.Size = New System.Drawing.Size(261, 42)
        Me.useglobalstopcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.useglobalstopcheck.TabIndex = 77
        Me.useglobalstopcheck.Text = "Use Global Stop Loss - Fixed"
        '
        'daystopvalue
        '
        '
        '
        '
        Me.daystopvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.daystopvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.daystopvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.daystopvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daystopvalue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daystopvalue.Increment = 0.5R
        Me.daystopvalue.Location = New System.Drawing.Point(270, 10)
        Me.daystopvalue.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.daystopvalue.MaxValue = 9999999.0R
        Me.daystopvalue.MinValue = 0.5R
        Me.daystopvalue.Name = "daystopvalue"
        Me.daystopvalue.ShowUpDown = True
        Me.daystopvalue.Size = New System.Drawing.Size(94, 26)
        Me.daystopvalue.TabIndex = 381
        Me.daystopvalue.Value = 0.5R
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(9, 156)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(361, 103)
        Me.LabelX7.TabIndex = 650
        Me.LabelX7.Text = resources.GetString("LabelX7.Text")
        Me.LabelX7.WordWrap = True
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.TableLayoutPanel7)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Location = New System.Drawing.Point(394, 198)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(195, 30)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 631
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX35, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.totsumv, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(195, 30)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'LabelX35
        '
        '
        '
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.ForeColor = System.Drawing.Color.Black
        Me.LabelX35.Location = New System.Drawing.Point(0, 0)
        Me.LabelX35.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(100, 30)
        Me.LabelX35.TabIndex = 407
        Me.LabelX35.Text = "Sum Total :"
        Me.LabelX35.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'totsumv
        '
        '
        '
        '
        Me.totsumv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totsumv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totsumv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totsumv.Location = New System.Drawing.Point(100, 0)
        Me.totsumv.Margin = New System.Windows.Forms.Padding(0)
        Me.totsumv.Name = "totsumv"
        Me.totsumv.Size = New System.Drawing.Size(95, 30)
        Me.totsumv.TabIndex = 418
        Me.totsumv.Text = "0"
        Me.totsumv.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 3
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Panel8, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx20, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx22, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx23, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PanelEx27, 1, 2)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(394, 6)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(196, 189)
        Me.TableLayoutPanel19.TabIndex = 630
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.TableLayoutPanel15)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 25)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(194, 163)
        Me.Panel8.TabIndex = 0
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.tot8v, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.use1v, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.tot7v, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.use3v, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.tot6v, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.use2v, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.tot5v, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.use4v, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.tot4v, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.use5v, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.tot3v, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.use6v, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.use7v, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.tot2v, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.use8v, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.tot1v, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 8
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(194, 163)
        Me.TableLayoutPanel15.TabIndex = 406
        '
        'tot8v
        '
        '
        '
        '
        Me.tot8v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot8v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot8v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot8v.Location = New System.Drawing.Point(100, 140)
        Me.tot8v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot8v.Name = "tot8v"
        Me.tot8v.Size = New System.Drawing.Size(94, 23)
        Me.tot8v.TabIndex = 414
        Me.tot8v.Text = "0"
        Me.tot8v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use1v
        '
        '
        '
        '
        Me.use1v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use1v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use1v.BackgroundStyle.WordWrap = True
        Me.use1v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use1v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use1v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use1v.Location = New System.Drawing.Point(10, 1)
        Me.use1v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use1v.Name = "use1v"
        Me.use1v.Size = New System.Drawing.Size(89, 18)
        Me.use1v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use1v.TabIndex = 405
        Me.use1v.Text = "System 1"
        '
        'tot7v
        '
        '
        '
        '
        Me.tot7v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot7v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot7v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot7v.Location = New System.Drawing.Point(100, 120)
        Me.tot7v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot7v.Name = "tot7v"
        Me.tot7v.Size = New System.Drawing.Size(94, 20)
        Me.tot7v.TabIndex = 414
        Me.tot7v.Text = "0"
        Me.tot7v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use3v
        '
        '
        '
        '
        Me.use3v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use3v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use3v.BackgroundStyle.WordWrap = True
        Me.use3v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use3v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use3v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use3v.Location = New System.Drawing.Point(10, 41)
        Me.use3v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use3v.Name = "use3v"
        Me.use3v.Size = New System.Drawing.Size(89, 18)
        Me.use3v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use3v.TabIndex = 406
        Me.use3v.Text = "System 3"
        '
        'tot6v
        '
        '
        '
        '
        Me.tot6v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot6v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot6v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot6v.Location = New System.Drawing.Point(100, 100)
        Me.tot6v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot6v.Name = "tot6v"
        Me.tot6v.Size = New System.Drawing.Size(94, 20)
        Me.tot6v.TabIndex = 414
        Me.tot6v.Text = "0"
        Me.tot6v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use2v
        '
        '
        '
        '
        Me.use2v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use2v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use2v.BackgroundStyle.WordWrap = True
        Me.use2v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use2v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use2v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use2v.Location = New System.Drawing.Point(10, 21)
        Me.use2v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use2v.Name = "use2v"
        Me.use2v.Size = New System.Drawing.Size(89, 18)
        Me.use2v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use2v.TabIndex = 406
        Me.use2v.Text = "System 2"
        '
        'tot5v
        '
        '
        '
        '
        Me.tot5v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot5v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot5v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot5v.Location = New System.Drawing.Point(100, 80)
        Me.tot5v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot5v.Name = "tot5v"
        Me.tot5v.Size = New System.Drawing.Size(94, 20)
        Me.tot5v.TabIndex = 414
        Me.tot5v.Text = "0"
        Me.tot5v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use4v
        '
        '
        '
        '
        Me.use4v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use4v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use4v.BackgroundStyle.WordWrap = True
        Me.use4v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use4v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use4v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use4v.Location = New System.Drawing.Point(10, 61)
        Me.use4v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use4v.Name = "use4v"
        Me.use4v.Size = New System.Drawing.Size(89, 18)
        Me.use4v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use4v.TabIndex = 406
        Me.use4v.Text = "System 4"
        '
        'tot4v
        '
        '
        '
        '
        Me.tot4v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot4v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot4v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot4v.Location = New System.Drawing.Point(100, 60)
        Me.tot4v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot4v.Name = "tot4v"
        Me.tot4v.Size = New System.Drawing.Size(94, 20)
        Me.tot4v.TabIndex = 414
        Me.tot4v.Text = "0"
        Me.tot4v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use5v
        '
        '
        '
        '
        Me.use5v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use5v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use5v.BackgroundStyle.WordWrap = True
        Me.use5v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use5v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use5v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use5v.Location = New System.Drawing.Point(10, 81)
        Me.use5v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use5v.Name = "use5v"
        Me.use5v.Size = New System.Drawing.Size(89, 18)
        Me.use5v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use5v.TabIndex = 406
        Me.use5v.Text = "System 5"
        '
        'tot3v
        '
        '
        '
        '
        Me.tot3v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot3v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot3v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot3v.Location = New System.Drawing.Point(100, 40)
        Me.tot3v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot3v.Name = "tot3v"
        Me.tot3v.Size = New System.Drawing.Size(94, 20)
        Me.tot3v.TabIndex = 414
        Me.tot3v.Text = "0"
        Me.tot3v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use6v
        '
        '
        '
        '
        Me.use6v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use6v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use6v.BackgroundStyle.WordWrap = True
        Me.use6v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use6v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use6v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use6v.Location = New System.Drawing.Point(10, 101)
        Me.use6v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use6v.Name = "use6v"
        Me.use6v.Size = New System.Drawing.Size(89, 18)
        Me.use6v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use6v.TabIndex = 406
        Me.use6v.Text = "System 6"
        '
        'use7v
        '
        '
        '
        '
        Me.use7v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use7v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use7v.BackgroundStyle.WordWrap = True
        Me.use7v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use7v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use7v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use7v.Location = New System.Drawing.Point(10, 121)
        Me.use7v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use7v.Name = "use7v"
        Me.use7v.Size = New System.Drawing.Size(89, 18)
        Me.use7v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use7v.TabIndex = 406
        Me.use7v.Text = "System 7"
        '
        'tot2v
        '
        '
        '
        '
        Me.tot2v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot2v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot2v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot2v.Location = New System.Drawing.Point(100, 20)
        Me.tot2v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot2v.Name = "tot2v"
        Me.tot2v.Size = New System.Drawing.Size(94, 20)
        Me.tot2v.TabIndex = 409
        Me.tot2v.Text = "0"
        Me.tot2v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'use8v
        '
        '
        '
        '
        Me.use8v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.use8v.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.use8v.BackgroundStyle.WordWrap = True
        Me.use8v.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.use8v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.use8v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.use8v.Location = New System.Drawing.Point(10, 141)
        Me.use8v.Margin = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.use8v.Name = "use8v"
        Me.use8v.Size = New System.Drawing.Size(89, 21)
        Me.use8v.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.use8v.TabIndex = 406
        Me.use8v.Text = "System 8"
        '
        'tot1v
        '
        '
        '
        '
        Me.tot1v.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tot1v.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tot1v.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot1v.Location = New System.Drawing.Point(100, 0)
        Me.tot1v.Margin = New System.Windows.Forms.Padding(0)
        Me.tot1v.Name = "tot1v"
        Me.tot1v.Size = New System.Drawing.Size(94, 20)
        Me.tot1v.TabIndex = 409
        Me.tot1v.Text = "0"
        Me.tot1v.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel19.SetColumnSpan(Me.PanelEx20, 3)
        Me.PanelEx20.Controls.Add(Me.TableLayoutPanel21)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx20.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(196, 25)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 0
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 1
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.LabelX2, 0, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(196, 25)
        Me.TableLayoutPanel21.TabIndex = 137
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
        Me.LabelX2.Size = New System.Drawing.Size(196, 25)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Current Cumulative Totals"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx22.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(1, 163)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx22.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 1
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(195, 25)
        Me.PanelEx23.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(1, 163)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx23.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 2
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(1, 188)
        Me.PanelEx27.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(194, 1)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx27.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 3
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(8, 10)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(374, 85)
        Me.LabelX6.TabIndex = 401
        Me.LabelX6.Text = resources.GetString("LabelX6.Text")
        Me.LabelX6.WordWrap = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.useglobaltargetcheck, 0, 0)

    End Sub


End Class
