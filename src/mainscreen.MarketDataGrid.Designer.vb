Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle179 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle180 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle181 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.marketdatasplash.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.marketdatasplash.Style.GradientAngle = 90
        Me.marketdatasplash.TabIndex = 48
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(0, 0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(476, 59)
        Me.LabelX3.TabIndex = 0
        Me.LabelX3.Text = "Market Data will be displayed here once LANTAVAN is connected to Gruss Betting Assista" & _
    "nt and Market Data is available. "
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX3.WordWrap = True
        Me.marketdata.AllowUserToAddRows = False
        Me.marketdata.AllowUserToDeleteRows = False
        Me.marketdata.BackgroundColor = System.Drawing.Color.White
        Me.marketdata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.marketdata.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle179.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle179.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle179.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle179.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle179.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle179.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.marketdata.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle179
        Me.marketdata.ColumnHeadersHeight = 25
        Me.marketdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle180.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle180.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle180.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle180.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle180.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle180.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle180.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.marketdata.DefaultCellStyle = DataGridViewCellStyle180
        Me.marketdata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marketdata.EnableHeadersVisualStyles = False
        Me.marketdata.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.marketdata.Location = New System.Drawing.Point(0, 0)
        Me.marketdata.Margin = New System.Windows.Forms.Padding(0)
        Me.marketdata.Name = "marketdata"
        Me.marketdata.ReadOnly = True
        DataGridViewCellStyle181.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle181.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle181.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle181.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle181.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle181.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.marketdata.RowHeadersDefaultCellStyle = DataGridViewCellStyle181
        Me.marketdata.RowHeadersVisible = False
        Me.marketdata.RowTemplate.Height = 24
        Me.marketdata.Size = New System.Drawing.Size(755, 177)
        Me.marketdata.TabIndex = 30
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.marketdataheader)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(755, 25)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 39
        Me.marketdataheader.ColumnCount = 3
        Me.marketdataheader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.marketdataheader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.marketdataheader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.marketdataheader.Controls.Add(Me.LabelX1, 2, 0)
        Me.marketdataheader.Controls.Add(Me.Line1, 1, 0)
        Me.marketdataheader.Controls.Add(Me.TableLayoutPanel31, 0, 0)
        Me.marketdataheader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marketdataheader.Location = New System.Drawing.Point(0, 0)
        Me.marketdataheader.Margin = New System.Windows.Forms.Padding(0)
        Me.marketdataheader.Name = "marketdataheader"
        Me.marketdataheader.RowCount = 1
        Me.marketdataheader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.marketdataheader.Size = New System.Drawing.Size(755, 25)
        Me.marketdataheader.TabIndex = 39
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(376, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(376, 19)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Potential Selections"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Line1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(370, 2)
        Me.Line1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(3, 21)
        Me.Line1.TabIndex = 11
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        Me.TableLayoutPanel31.ColumnCount = 3
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.ButtonX30, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelX2, 1, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(370, 25)
        Me.TableLayoutPanel31.TabIndex = 12
        Me.ButtonX30.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX30.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX30.Location = New System.Drawing.Point(339, 3)
        Me.ButtonX30.Name = "ButtonX30"
        Me.ButtonX30.Size = New System.Drawing.Size(28, 19)
        Me.ButtonX30.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX30.Symbol = "59604"
        Me.ButtonX30.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX30.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX30.SymbolSize = 16.0!
        Me.ButtonX30.TabIndex = 53
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(37, 3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(296, 19)
        Me.LabelX2.TabIndex = 10
        Me.LabelX2.Text = "Market Data"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel12)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 202)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(755, 20)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 40
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel12.ColumnCount = 7
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.extraplacelabel, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.betlabel, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.winlabel, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.placelabel, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.timelabel, 6, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(755, 20)
        Me.TableLayoutPanel12.TabIndex = 40
        Me.extraplacelabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.extraplacelabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.extraplacelabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraplacelabel.Location = New System.Drawing.Point(465, 0)
        Me.extraplacelabel.Margin = New System.Windows.Forms.Padding(0)
        Me.extraplacelabel.Name = "extraplacelabel"
        Me.extraplacelabel.Size = New System.Drawing.Size(130, 20)
        Me.extraplacelabel.TabIndex = 55
        Me.extraplacelabel.Text = "Extra Market - OFF"
        Me.betlabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betlabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betlabel.Location = New System.Drawing.Point(55, 0)
        Me.betlabel.Margin = New System.Windows.Forms.Padding(0)
        Me.betlabel.Name = "betlabel"
        Me.betlabel.Size = New System.Drawing.Size(150, 20)
        Me.betlabel.TabIndex = 52
        Me.betlabel.Text = "Connection - OFF"
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Status :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.winlabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.winlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.winlabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.winlabel.Location = New System.Drawing.Point(205, 0)
        Me.winlabel.Margin = New System.Windows.Forms.Padding(0)
        Me.winlabel.Name = "winlabel"
        Me.winlabel.Size = New System.Drawing.Size(130, 20)
        Me.winlabel.TabIndex = 53
        Me.winlabel.Text = "Win Market - OFF"
        Me.placelabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.placelabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.placelabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.placelabel.Location = New System.Drawing.Point(335, 0)
        Me.placelabel.Margin = New System.Windows.Forms.Padding(0)
        Me.placelabel.Name = "placelabel"
        Me.placelabel.Size = New System.Drawing.Size(130, 20)
        Me.placelabel.TabIndex = 54
        Me.placelabel.Text = "Place Market - OFF"
        Me.timelabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timelabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.timelabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timelabel.Location = New System.Drawing.Point(595, 0)
        Me.timelabel.Margin = New System.Windows.Forms.Padding(0)
        Me.timelabel.Name = "timelabel"
        Me.timelabel.Size = New System.Drawing.Size(160, 20)
        Me.timelabel.TabIndex = 55
        Me.timelabel.Text = "Time Connected - 00:00:00"
        Me.PanelEx41.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx41.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel32.SetColumnSpan(Me.PanelEx41, 3)
        Me.PanelEx41.Controls.Add(Me.upperheader)
        Me.PanelEx41.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx41.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx41.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx41.Name = "PanelEx41"
        Me.PanelEx41.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.PanelEx41.Size = New System.Drawing.Size(757, 58)
        Me.PanelEx41.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx41.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx41.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx41.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx41.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx41.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx41.Style.GradientAngle = 90
        Me.PanelEx41.TabIndex = 0
        Me.upperheader.ColumnCount = 2
        Me.upperheader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.upperheader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.upperheader.Controls.Add(Me.DoubleBufferedTableLayoutPanel27, 0, 1)
        Me.upperheader.Controls.Add(Me.PanelEx16, 0, 0)
        Me.upperheader.Controls.Add(Me.PanelEx17, 1, 0)
        Me.upperheader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.upperheader.Location = New System.Drawing.Point(1, 1)
        Me.upperheader.Margin = New System.Windows.Forms.Padding(0)
        Me.upperheader.Name = "upperheader"
        Me.upperheader.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.upperheader.RowCount = 2
        Me.upperheader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.upperheader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.upperheader.Size = New System.Drawing.Size(756, 56)
        Me.upperheader.TabIndex = 0
        Me.DoubleBufferedTableLayoutPanel27.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.timeoff, 0, 0)
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.Seconds, 1, 0)
        Me.DoubleBufferedTableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel27.Location = New System.Drawing.Point(0, 28)
        Me.DoubleBufferedTableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.DoubleBufferedTableLayoutPanel27.Name = "DoubleBufferedTableLayoutPanel27"
        Me.DoubleBufferedTableLayoutPanel27.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel27.Size = New System.Drawing.Size(370, 27)
        Me.DoubleBufferedTableLayoutPanel27.TabIndex = 32
        Me.timeoff.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeoff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.timeoff.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeoff.Location = New System.Drawing.Point(0, 0)
        Me.timeoff.Margin = New System.Windows.Forms.Padding(0)
        Me.timeoff.Name = "timeoff"
        Me.timeoff.Size = New System.Drawing.Size(185, 27)
        Me.timeoff.TabIndex = 37
        Me.timeoff.Text = "Start Time"
        Me.timeoff.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Seconds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Seconds.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds.Location = New System.Drawing.Point(185, 0)
        Me.Seconds.Margin = New System.Windows.Forms.Padding(0)
        Me.Seconds.Name = "Seconds"
        Me.Seconds.Size = New System.Drawing.Size(185, 27)
        Me.Seconds.TabIndex = 38
        Me.Seconds.Text = "0"
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.TableLayoutPanel37)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx16.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(370, 28)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 33
        Me.TableLayoutPanel37.ColumnCount = 1
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.dets, 0, 0)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 1
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(370, 28)
        Me.TableLayoutPanel37.TabIndex = 0
        Me.dets.BackColor = System.Drawing.Color.Transparent
        Me.dets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dets.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dets.Location = New System.Drawing.Point(1, 1)
        Me.dets.Margin = New System.Windows.Forms.Padding(1)
        Me.dets.Name = "dets"
        Me.dets.PaddingLeft = 5
        Me.dets.Size = New System.Drawing.Size(368, 26)
        Me.dets.Symbol = "57899"
        Me.dets.SymbolColor = System.Drawing.Color.SteelBlue
        Me.dets.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.dets.SymbolSize = 14.0!
        Me.dets.TabIndex = 0
        Me.dets.Text = "Market Data"
        Me.dets.TextAlignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.TableLayoutPanel5)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(370, 0)
        Me.PanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Padding = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.upperheader.SetRowSpan(Me.PanelEx17, 2)
        Me.PanelEx17.Size = New System.Drawing.Size(385, 56)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 34
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.ColumnCount = 10
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 136.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.mp8, 9, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp7, 8, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp6, 7, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp5, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp4, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp3, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp2, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.mp1, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX2, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX5, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX6, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX7, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX10, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX11, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX12, 8, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX17, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX12, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX5, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.90909!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.09091!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(383, 55)
        Me.TableLayoutPanel5.TabIndex = 33
        Me.mp8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp8.Location = New System.Drawing.Point(358, 30)
        Me.mp8.Name = "mp8"
        Me.mp8.Size = New System.Drawing.Size(22, 22)
        Me.mp8.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp8.TabIndex = 8
        Me.mp8.Text = "8"
        Me.mp7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp7.Location = New System.Drawing.Point(330, 30)
        Me.mp7.Name = "mp7"
        Me.mp7.Size = New System.Drawing.Size(22, 22)
        Me.mp7.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp7.TabIndex = 7
        Me.mp7.Text = "7"
        Me.mp6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp6.Location = New System.Drawing.Point(302, 30)
        Me.mp6.Name = "mp6"
        Me.mp6.Size = New System.Drawing.Size(22, 22)
        Me.mp6.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp6.TabIndex = 6
        Me.mp6.Text = "6"
        Me.mp5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp5.Location = New System.Drawing.Point(274, 30)
        Me.mp5.Name = "mp5"
        Me.mp5.Size = New System.Drawing.Size(22, 22)
        Me.mp5.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp5.TabIndex = 5
        Me.mp5.Text = "5"
        Me.mp4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp4.Location = New System.Drawing.Point(246, 30)
        Me.mp4.Name = "mp4"
        Me.mp4.Size = New System.Drawing.Size(22, 22)
        Me.mp4.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp4.TabIndex = 4
        Me.mp4.Text = "4"
        Me.mp3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp3.Location = New System.Drawing.Point(218, 30)
        Me.mp3.Name = "mp3"
        Me.mp3.Size = New System.Drawing.Size(22, 22)
        Me.mp3.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp3.TabIndex = 3
        Me.mp3.Text = "3"
        Me.mp2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp2.Location = New System.Drawing.Point(190, 30)
        Me.mp2.Name = "mp2"
        Me.mp2.Size = New System.Drawing.Size(22, 22)
        Me.mp2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp2.TabIndex = 2
        Me.mp2.Text = "2"
        Me.mp1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.mp1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.mp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mp1.Location = New System.Drawing.Point(162, 30)
        Me.mp1.Name = "mp1"
        Me.mp1.Size = New System.Drawing.Size(22, 22)
        Me.mp1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.mp1.TabIndex = 1
        Me.mp1.Text = "1"
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Location = New System.Drawing.Point(162, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "1"
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Location = New System.Drawing.Point(190, 3)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX5.TabIndex = 2
        Me.ButtonX5.Text = "2"
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX6.Location = New System.Drawing.Point(218, 3)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX6.TabIndex = 3
        Me.ButtonX6.Text = "3"
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Location = New System.Drawing.Point(246, 3)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX7.TabIndex = 4
        Me.ButtonX7.Text = "4"
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX10.Location = New System.Drawing.Point(274, 3)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX10.TabIndex = 5
        Me.ButtonX10.Text = "5"
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Location = New System.Drawing.Point(302, 3)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX11.TabIndex = 6
        Me.ButtonX11.Text = "6"
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX12.Location = New System.Drawing.Point(330, 3)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX12.TabIndex = 7
        Me.ButtonX12.Text = "7"
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX17.Location = New System.Drawing.Point(358, 3)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX17.TabIndex = 8
        Me.ButtonX17.Text = "8"
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(23, 27)
        Me.LabelX12.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(136, 28)
        Me.LabelX12.Symbol = ChrW(&HF0E8)
        Me.LabelX12.SymbolColor = System.Drawing.Color.SteelBlue
        Me.LabelX12.SymbolSize = 16.0!
        Me.LabelX12.TabIndex = 9
        Me.LabelX12.Text = "Market Placement"
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(23, 0)
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(136, 27)
        Me.LabelX5.Symbol = ChrW(&HF14A)
        Me.LabelX5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.LabelX5.SymbolSize = 14.0!
        Me.LabelX5.TabIndex = 9
        Me.LabelX5.Text = "Selections"
        Me.PanelEx61.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx61.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx61.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx61.Location = New System.Drawing.Point(0, 58)
        Me.PanelEx61.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx61.Name = "PanelEx61"
        Me.PanelEx61.Size = New System.Drawing.Size(1, 222)
        Me.PanelEx61.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx61.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx61.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx61.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx61.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx61.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx61.Style.GradientAngle = 90
        Me.PanelEx61.TabIndex = 1
        Me.PanelEx67.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx67.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx67.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx67.Location = New System.Drawing.Point(756, 58)
        Me.PanelEx67.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx67.Name = "PanelEx67"
        Me.PanelEx67.Size = New System.Drawing.Size(1, 222)
        Me.PanelEx67.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx67.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx67.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx67.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx67.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx67.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx67.Style.GradientAngle = 90
        Me.PanelEx67.TabIndex = 2
        Me.PanelEx68.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx68.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx68.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx68.Location = New System.Drawing.Point(1, 280)
        Me.PanelEx68.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx68.Name = "PanelEx68"
        Me.PanelEx68.Size = New System.Drawing.Size(755, 1)
        Me.PanelEx68.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx68.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx68.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx68.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx68.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx68.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx68.Style.GradientAngle = 90
        Me.PanelEx68.TabIndex = 3
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ProgressBar1, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel12, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx5, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx52, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx53, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelEx54, 1, 3)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 2)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(238, 281)
        Me.TableLayoutPanel6.TabIndex = 64
        Me.ProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.ProgressBar1.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBar1.ChunkColor = System.Drawing.Color.Green
        Me.ProgressBar1.ChunkColor2 = System.Drawing.Color.Green
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 277)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(234, 3)
        Me.ProgressBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBar1.TabIndex = 52
        Me.ProgressBar1.Value = 50
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.grusswait)
        Me.Panel12.Controls.Add(Me.racelist)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 28)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(236, 249)
        Me.Panel12.TabIndex = 0
        Me.grusswait.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grusswait.CanvasColor = System.Drawing.SystemColors.Control
        Me.grusswait.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.grusswait.Controls.Add(Me.LabelX28)
        Me.grusswait.Controls.Add(Me.LabelX25)
        Me.grusswait.Controls.Add(Me.LabelX30)
        Me.grusswait.DisabledBackColor = System.Drawing.Color.Empty
        Me.grusswait.Location = New System.Drawing.Point(17, 71)
        Me.grusswait.Name = "grusswait"
        Me.grusswait.Padding = New System.Windows.Forms.Padding(1)
        Me.grusswait.Size = New System.Drawing.Size(200, 122)
        Me.grusswait.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.grusswait.Style.BackColor1.Color = System.Drawing.Color.White
        Me.grusswait.Style.BackColor2.Color = System.Drawing.Color.White
        Me.grusswait.Style.BackgroundImageAlpha = CType(20, Byte)

    End Sub

End Class
