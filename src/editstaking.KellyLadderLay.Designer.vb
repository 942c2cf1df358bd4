Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(editstaking))
        Me.LabelX108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX108.Location = New System.Drawing.Point(3, 46)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(147, 37)
        Me.LabelX108.TabIndex = 345
        Me.LabelX108.Text = "% Bank to Bet"
        '
        'LabelX109
        '
        Me.LabelX109.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX109.Location = New System.Drawing.Point(3, 3)
        Me.LabelX109.Name = "LabelX109"
        Me.LabelX109.Size = New System.Drawing.Size(147, 37)
        Me.LabelX109.TabIndex = 344
        Me.LabelX109.Text = "Start Bank"
        '
        'rt2link
        '
        Me.rt2link.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rt2link.Location = New System.Drawing.Point(197, 229)
        Me.rt2link.Name = "rt2link"
        Me.rt2link.Size = New System.Drawing.Size(317, 23)
        Me.rt2link.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.rt2link.TabIndex = 3
        Me.rt2link.Text = "Link Initial Stake to Cumulative Total"
        '
        'SuperTabItem17
        '
        Me.SuperTabItem17.AttachedControl = Me.SuperTabControlPanel17
        Me.SuperTabItem17.GlobalItem = False
        Me.SuperTabItem17.Name = "SuperTabItem17"
        Me.SuperTabItem17.Text = "Recovery Type 2"
        '
        'SuperTabControlPanel38
        '
        Me.SuperTabControlPanel38.Controls.Add(Me.Panel39)
        Me.SuperTabControlPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel38.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel38.Name = "SuperTabControlPanel38"
        Me.SuperTabControlPanel38.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel38.TabIndex = 0
        Me.SuperTabControlPanel38.TabItem = Me.SuperTabItem38
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.Controls.Add(Me.layonepointtreatloss)
        Me.Panel39.Controls.Add(Me.layonepointnegchecked)
        Me.Panel39.Controls.Add(Me.lay1pointfixedvalue)
        Me.Panel39.Controls.Add(Me.lay1pointfixed)
        Me.Panel39.Controls.Add(Me.TableLayoutPanel61)
        Me.Panel39.Controls.Add(Me.lay1pointold)
        Me.Panel39.Controls.Add(Me.lay1pointlink)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(0, 0)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(722, 321)
        Me.Panel39.TabIndex = 4
        '
        'layonepointtreatloss
        '
        Me.layonepointtreatloss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layonepointtreatloss.Location = New System.Drawing.Point(182, 290)
        Me.layonepointtreatloss.Name = "layonepointtreatloss"
        Me.layonepointtreatloss.Size = New System.Drawing.Size(341, 35)
        Me.layonepointtreatloss.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layonepointtreatloss.TabIndex = 337
        Me.layonepointtreatloss.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchin" &
    "g)"
        '
        'layonepointnegchecked
        '
        Me.layonepointnegchecked.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layonepointnegchecked.Location = New System.Drawing.Point(182, 247)
        Me.layonepointnegchecked.Name = "layonepointnegchecked"
        Me.layonepointnegchecked.Size = New System.Drawing.Size(429, 28)
        Me.layonepointnegchecked.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layonepointnegchecked.TabIndex = 336
        Me.layonepointnegchecked.Text = "If Negative Debit Reached, Reset Debit to Zero"
        '
        'lay1pointfixedvalue
        '
        '
        '
        '
        Me.lay1pointfixedvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lay1pointfixedvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointfixedvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lay1pointfixedvalue.Increment = 0.01R
        Me.lay1pointfixedvalue.Location = New System.Drawing.Point(547, 154)
        Me.lay1pointfixedvalue.Margin = New System.Windows.Forms.Padding(10)
        Me.lay1pointfixedvalue.MaxValue = 1000.0R
        Me.lay1pointfixedvalue.MinValue = 0.01R
        Me.lay1pointfixedvalue.Name = "lay1pointfixedvalue"
        Me.lay1pointfixedvalue.ShowUpDown = True
        Me.lay1pointfixedvalue.Size = New System.Drawing.Size(70, 25)
        Me.lay1pointfixedvalue.TabIndex = 4
        Me.lay1pointfixedvalue.Value = 1.0R
        '
        'lay1pointfixed
        '
        Me.lay1pointfixed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointfixed.Location = New System.Drawing.Point(182, 148)
        Me.lay1pointfixed.Name = "lay1pointfixed"
        Me.lay1pointfixed.Size = New System.Drawing.Size(341, 35)
        Me.lay1pointfixed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lay1pointfixed.TabIndex = 3
        Me.lay1pointfixed.Text = "Use Fixed Plus 1 Variable (Overrides Percent to Bet and Link to Cumulative Total)"
        '
        'TableLayoutPanel61
        '
        Me.TableLayoutPanel61.ColumnCount = 2
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.lay1pointbank, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelX125, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.lay1pointper, 1, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelX126, 0, 1)
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(182, 4)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 2
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel61.TabIndex = 335
        '
        'lay1pointbank
        '
        '
        '
        '
        Me.lay1pointbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lay1pointbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lay1pointbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lay1pointbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lay1pointbank.Increment = 0.01R
        Me.lay1pointbank.Location = New System.Drawing.Point(183, 10)
        Me.lay1pointbank.Margin = New System.Windows.Forms.Padding(10)
        Me.lay1pointbank.MaxValue = 100000000.0R
        Me.lay1pointbank.MinValue = 10.0R
        Me.lay1pointbank.Name = "lay1pointbank"
        Me.lay1pointbank.Size = New System.Drawing.Size(80, 25)
        Me.lay1pointbank.TabIndex = 0
        Me.lay1pointbank.Value = 100.0R
        '
        'LabelX125
        '
        Me.LabelX125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX125.Location = New System.Drawing.Point(3, 3)
        Me.LabelX125.Name = "LabelX125"
        Me.LabelX125.Size = New System.Drawing.Size(167, 37)
        Me.LabelX125.TabIndex = 331
        Me.LabelX125.Text = "Start Bank"
        '
        'lay1pointper
        '
        '
        '
        '
        Me.lay1pointper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lay1pointper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lay1pointper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lay1pointper.Increment = 0.01R
        Me.lay1pointper.Location = New System.Drawing.Point(183, 53)
        Me.lay1pointper.Margin = New System.Windows.Forms.Padding(10)
        Me.lay1pointper.MaxValue = 1000.0R
        Me.lay1pointper.MinValue = 0.01R
        Me.lay1pointper.Name = "lay1pointper"
        Me.lay1pointper.ShowUpDown = True
        Me.lay1pointper.Size = New System.Drawing.Size(80, 25)
        Me.lay1pointper.TabIndex = 1
        Me.lay1pointper.Value = 1.0R
        '
        'LabelX126
        '
        Me.LabelX126.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX126.Location = New System.Drawing.Point(3, 46)
        Me.LabelX126.Name = "LabelX126"
        Me.LabelX126.Size = New System.Drawing.Size(167, 37)
        Me.LabelX126.TabIndex = 329
        Me.LabelX126.Text = "Percent % To Bet"
        '
        'lay1pointold
        '
        Me.lay1pointold.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointold.Location = New System.Drawing.Point(182, 204)
        Me.lay1pointold.Name = "lay1pointold"
        Me.lay1pointold.Size = New System.Drawing.Size(341, 23)
        Me.lay1pointold.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lay1pointold.TabIndex = 5
        Me.lay1pointold.Text = "Add 1 to Debit Rather than Percentage To Bet"
        '
        'lay1pointlink
        '
        Me.lay1pointlink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay1pointlink.Location = New System.Drawing.Point(182, 91)
        Me.lay1pointlink.Name = "lay1pointlink"
        Me.lay1pointlink.Size = New System.Drawing.Size(377, 47)
        Me.lay1pointlink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lay1pointlink.TabIndex = 2
        Me.lay1pointlink.Text = "Link Initial Stake to Cumulative Total (Recalculation of stake occurs whenever st" &
    "ake is reset to Initial Stake)"
        '
        'SuperTabItem38
        '
        Me.SuperTabItem38.AttachedControl = Me.SuperTabControlPanel38
        Me.SuperTabItem38.GlobalItem = False
        Me.SuperTabItem38.Name = "SuperTabItem38"
        Me.SuperTabItem38.Text = "1 Point Lay"
        '
        'SuperTabControlPanel32
        '
        Me.SuperTabControlPanel32.Controls.Add(Me.Panel8)
        Me.SuperTabControlPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel32.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel32.Name = "SuperTabControlPanel32"
        Me.SuperTabControlPanel32.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel32.TabIndex = 0
        Me.SuperTabControlPanel32.TabItem = Me.SuperTabItem32
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.lay14treatloss)
        Me.Panel8.Controls.Add(Me.lay14link)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel55)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(722, 321)
        Me.Panel8.TabIndex = 4
        '
        'lay14treatloss
        '
        Me.lay14treatloss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay14treatloss.Location = New System.Drawing.Point(200, 238)
        Me.lay14treatloss.Name = "lay14treatloss"
        Me.lay14treatloss.Size = New System.Drawing.Size(341, 35)
        Me.lay14treatloss.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lay14treatloss.TabIndex = 337
        Me.lay14treatloss.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchin" &
    "g)"
        '
        'lay14link
        '
        Me.lay14link.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay14link.Location = New System.Drawing.Point(200, 196)
        Me.lay14link.Name = "lay14link"
        Me.lay14link.Size = New System.Drawing.Size(284, 23)
        Me.lay14link.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lay14link.TabIndex = 2
        Me.lay14link.Text = "Link Initial Stake to Cumulative Total"
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.ColumnCount = 2
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.lay14start, 1, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.LabelX98, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.lay14per, 1, 1)
        Me.TableLayoutPanel55.Controls.Add(Me.LabelX99, 0, 1)
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(200, 87)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 2
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel55.TabIndex = 335
        '
        'lay14start
        '
        '
        '
        '
        Me.lay14start.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lay14start.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay14start.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lay14start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lay14start.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lay14start.Increment = 0.01R
        Me.lay14start.Location = New System.Drawing.Point(183, 10)
        Me.lay14start.Margin = New System.Windows.Forms.Padding(10)
        Me.lay14start.MaxValue = 100000000.0R
        Me.lay14start.MinValue = 10.0R
        Me.lay14start.Name = "lay14start"
        Me.lay14start.Size = New System.Drawing.Size(80, 25)
        Me.lay14start.TabIndex = 0
        Me.lay14start.Value = 100.0R
        '
        'LabelX98
        '
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX98.Location = New System.Drawing.Point(3, 3)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(167, 37)
        Me.LabelX98.TabIndex = 331
        Me.LabelX98.Text = "Start Bank"
        '
        'lay14per
        '
        '
        '
        '
        Me.lay14per.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lay14per.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lay14per.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lay14per.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lay14per.Increment = 0.01R
        Me.lay14per.Location = New System.Drawing.Point(183, 53)
        Me.lay14per.Margin = New System.Windows.Forms.Padding(10)
        Me.lay14per.MaxValue = 1000.0R
        Me.lay14per.MinValue = 0.01R
        Me.lay14per.Name = "lay14per"
        Me.lay14per.ShowUpDown = True
        Me.lay14per.Size = New System.Drawing.Size(80, 25)
        Me.lay14per.TabIndex = 1
        Me.lay14per.Value = 1.0R
        '
        'LabelX99
        '
        Me.LabelX99.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX99.Location = New System.Drawing.Point(3, 46)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(167, 37)
        Me.LabelX99.TabIndex = 329
        Me.LabelX99.Text = "Percent % To Bet"
        '
        'SuperTabItem32
        '
        Me.SuperTabItem32.AttachedControl = Me.SuperTabControlPanel32
        Me.SuperTabItem32.GlobalItem = False
        Me.SuperTabItem32.Name = "SuperTabItem32"
        Me.SuperTabItem32.Text = "1-4 Lay"
        '
        'SuperTabControlPanel31
        '
        Me.SuperTabControlPanel31.Controls.Add(Me.Panel7)
        Me.SuperTabControlPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel31.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel31.Name = "SuperTabControlPanel31"
        Me.SuperTabControlPanel31.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel31.TabIndex = 0
        Me.SuperTabControlPanel31.TabItem = Me.SuperTabItem31
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.laykellyliab)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel52)
        Me.Panel7.Controls.Add(Me.laykellylink)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(722, 321)
        Me.Panel7.TabIndex = 4
        '
        'laykellyliab
        '
        Me.laykellyliab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laykellyliab.Location = New System.Drawing.Point(186, 271)
        Me.laykellyliab.Name = "laykellyliab"
        Me.laykellyliab.Size = New System.Drawing.Size(284, 23)
        Me.laykellyliab.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.laykellyliab.TabIndex = 4
        Me.laykellyliab.Text = "Interpret Fraction to Bet as Liability"
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.ColumnCount = 2
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.laykellystart, 1, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.laykellydiv, 1, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.LabelX72, 0, 2)
        Me.TableLayoutPanel52.Controls.Add(Me.LabelX87, 0, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.laykellyedge, 1, 2)
        Me.TableLayoutPanel52.Controls.Add(Me.LabelX127, 0, 0)
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(183, 75)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 3
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(269, 132)
        Me.TableLayoutPanel52.TabIndex = 366
        '
        'laykellystart
        '
        '
        '
        '
        Me.laykellystart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laykellystart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laykellystart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laykellystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laykellystart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laykellystart.Increment = 0.01R
        Me.laykellystart.Location = New System.Drawing.Point(179, 10)
        Me.laykellystart.Margin = New System.Windows.Forms.Padding(10)
        Me.laykellystart.MaxValue = 100000000.0R
        Me.laykellystart.MinValue = 10.0R
        Me.laykellystart.Name = "laykellystart"
        Me.laykellystart.Size = New System.Drawing.Size(80, 25)
        Me.laykellystart.TabIndex = 0
        Me.laykellystart.Value = 100.0R
        '
        'laykellydiv
        '
        '
        '
        '
        Me.laykellydiv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laykellydiv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laykellydiv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laykellydiv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laykellydiv.Location = New System.Drawing.Point(179, 54)
        Me.laykellydiv.Margin = New System.Windows.Forms.Padding(10)
        Me.laykellydiv.MaxValue = 50
        Me.laykellydiv.MinValue = 1
        Me.laykellydiv.Name = "laykellydiv"
        Me.laykellydiv.ShowUpDown = True
        Me.laykellydiv.Size = New System.Drawing.Size(80, 25)
        Me.laykellydiv.TabIndex = 1
        Me.laykellydiv.Value = 2
        '
        'LabelX72
        '
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX72.Location = New System.Drawing.Point(3, 91)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(163, 38)
        Me.LabelX72.TabIndex = 360
        Me.LabelX72.Text = "Edge (Expectation) %"
        '
        'LabelX87
        '
        Me.LabelX87.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX87.Location = New System.Drawing.Point(3, 47)
        Me.LabelX87.Name = "LabelX87"
        Me.LabelX87.Size = New System.Drawing.Size(163, 38)
        Me.LabelX87.TabIndex = 361
        Me.LabelX87.Text = "Divisor"
        '
        'laykellyedge
        '
        '
        '
        '
        Me.laykellyedge.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.laykellyedge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laykellyedge.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.laykellyedge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laykellyedge.Increment = 0.1R
        Me.laykellyedge.Location = New System.Drawing.Point(179, 98)
        Me.laykellyedge.Margin = New System.Windows.Forms.Padding(10)
        Me.laykellyedge.MaxValue = 100.0R
        Me.laykellyedge.MinValue = 0.1R
        Me.laykellyedge.Name = "laykellyedge"
        Me.laykellyedge.ShowUpDown = True
        Me.laykellyedge.Size = New System.Drawing.Size(80, 25)
        Me.laykellyedge.TabIndex = 2
        Me.laykellyedge.Value = 0.1R
        '
        'LabelX127
        '
        Me.LabelX127.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX127.Location = New System.Drawing.Point(3, 3)
        Me.LabelX127.Name = "LabelX127"
        Me.LabelX127.Size = New System.Drawing.Size(163, 38)
        Me.LabelX127.TabIndex = 359
        Me.LabelX127.Text = "Start Bank"
        '
        'laykellylink
        '
        Me.laykellylink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.laykellylink.Location = New System.Drawing.Point(186, 231)
        Me.laykellylink.Name = "laykellylink"
        Me.laykellylink.Size = New System.Drawing.Size(284, 23)
        Me.laykellylink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.laykellylink.TabIndex = 3
        Me.laykellylink.Text = "Link Initial Stake to Cumulative Total"
        '
        'SuperTabItem31
        '
        Me.SuperTabItem31.AttachedControl = Me.SuperTabControlPanel31
        Me.SuperTabItem31.GlobalItem = False
        Me.SuperTabItem31.Name = "SuperTabItem31"
        Me.SuperTabItem31.Text = "Kelly Lay"
        '
        'SuperTabControlPanel29
        '
        Me.SuperTabControlPanel29.Controls.Add(Me.Panel6)
        Me.SuperTabControlPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel29.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel29.Name = "SuperTabControlPanel29"
        Me.SuperTabControlPanel29.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel29.TabIndex = 0
        Me.SuperTabControlPanel29.TabItem = Me.SuperTabItem30
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.layladdertreatlossc)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel53)
        Me.Panel6.Controls.Add(Me.layladderratchet)
        Me.Panel6.Controls.Add(Me.layladderusecom)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(722, 321)
        Me.Panel6.TabIndex = 4
        '
        'layladdertreatlossc
        '
        Me.layladdertreatlossc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladdertreatlossc.Location = New System.Drawing.Point(182, 272)
        Me.layladdertreatlossc.Name = "layladdertreatlossc"
        Me.layladdertreatlossc.Size = New System.Drawing.Size(341, 35)
        Me.layladdertreatlossc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layladdertreatlossc.TabIndex = 336
        Me.layladdertreatlossc.Text = "Treat All Winning Results with Odds Less Than 1 as a Loss. (Useful in Lay Dutchin" &
    "g)"
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.ColumnCount = 2
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.LabelX131, 0, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.layladderstart, 1, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.LabelX61, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.layladderreset, 1, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.layladderper, 1, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.LabelX62, 0, 1)
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(182, 32)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 3
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(276, 128)
        Me.TableLayoutPanel53.TabIndex = 335
        '
        'LabelX131
        '
        Me.LabelX131.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX131.Location = New System.Drawing.Point(3, 87)
        Me.LabelX131.Name = "LabelX131"
        Me.LabelX131.Size = New System.Drawing.Size(170, 38)
        Me.LabelX131.TabIndex = 341
        Me.LabelX131.Text = "Reset Point"
        '
        'layladderstart
        '
        '
        '
        '
        Me.layladderstart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layladderstart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladderstart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layladderstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layladderstart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layladderstart.Increment = 0.01R
        Me.layladderstart.Location = New System.Drawing.Point(186, 10)
        Me.layladderstart.Margin = New System.Windows.Forms.Padding(10)
        Me.layladderstart.MaxValue = 100000000.0R
        Me.layladderstart.MinValue = 10.0R
        Me.layladderstart.Name = "layladderstart"
        Me.layladderstart.Size = New System.Drawing.Size(80, 25)
        Me.layladderstart.TabIndex = 0
        Me.layladderstart.Value = 100.0R
        '
        'LabelX61
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX61.Location = New System.Drawing.Point(3, 3)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(170, 36)
        Me.LabelX61.TabIndex = 331
        Me.LabelX61.Text = "Start Bank"
        '
        'layladderreset
        '
        '
        '
        '
        Me.layladderreset.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layladderreset.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladderreset.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layladderreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layladderreset.Location = New System.Drawing.Point(186, 94)
        Me.layladderreset.Margin = New System.Windows.Forms.Padding(10)
        Me.layladderreset.MaxValue = 1000
        Me.layladderreset.MinValue = 1
        Me.layladderreset.Name = "layladderreset"
        Me.layladderreset.ShowUpDown = True
        Me.layladderreset.Size = New System.Drawing.Size(80, 25)
        Me.layladderreset.TabIndex = 2
        Me.layladderreset.Value = 4
        '
        'layladderper
        '
        '
        '
        '
        Me.layladderper.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.layladderper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladderper.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.layladderper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layladderper.Increment = 0.01R
        Me.layladderper.Location = New System.Drawing.Point(186, 52)
        Me.layladderper.Margin = New System.Windows.Forms.Padding(10)
        Me.layladderper.MaxValue = 1000.0R
        Me.layladderper.MinValue = 0.01R
        Me.layladderper.Name = "layladderper"
        Me.layladderper.ShowUpDown = True
        Me.layladderper.Size = New System.Drawing.Size(80, 25)
        Me.layladderper.TabIndex = 1
        Me.layladderper.Value = 1.0R
        '
        'LabelX62
        '
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX62.Location = New System.Drawing.Point(3, 45)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(170, 36)
        Me.LabelX62.TabIndex = 329
        Me.LabelX62.Text = "Initial Percent % To Bet"
        '
        'layladderratchet
        '
        Me.layladderratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladderratchet.Location = New System.Drawing.Point(183, 232)
        Me.layladderratchet.Name = "layladderratchet"
        Me.layladderratchet.Size = New System.Drawing.Size(341, 23)
        Me.layladderratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layladderratchet.TabIndex = 4
        Me.layladderratchet.Text = "Use Ratchet Mode - Never Decrease Stakes"
        '
        'layladderusecom
        '
        Me.layladderusecom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.layladderusecom.Location = New System.Drawing.Point(182, 175)
        Me.layladderusecom.Name = "layladderusecom"
        Me.layladderusecom.Size = New System.Drawing.Size(427, 51)
        Me.layladderusecom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.layladderusecom.TabIndex = 3
        Me.layladderusecom.Text = "Increase Stakes to Recover Commission  - Commission must be turned on to see effe" &
    "ct"
        '
        'SuperTabItem30
        '
        Me.SuperTabItem30.AttachedControl = Me.SuperTabControlPanel29
        Me.SuperTabItem30.GlobalItem = False
        Me.SuperTabItem30.Name = "SuperTabItem30"
        Me.SuperTabItem30.Text = "Ladder Lay"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.Panel11)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.TableLayoutPanel73)
        Me.Panel11.Controls.Add(Me.GroupPanel2)
        Me.Panel11.Controls.Add(Me.GroupPanel1)
        Me.Panel11.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(722, 321)
        Me.Panel11.TabIndex = 1
        '
        'TableLayoutPanel73
        '
        Me.TableLayoutPanel73.ColumnCount = 2
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel73.Controls.Add(Me.tparlaylink, 0, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.tparlayratchet, 1, 0)
        Me.TableLayoutPanel73.Location = New System.Drawing.Point(14, 166)
        Me.TableLayoutPanel73.Name = "TableLayoutPanel73"
        Me.TableLayoutPanel73.RowCount = 1
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel73.Size = New System.Drawing.Size(692, 31)
        Me.TableLayoutPanel73.TabIndex = 377
        '
        'tparlaylink
        '
        Me.tparlaylink.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tparlaylink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaylink.Location = New System.Drawing.Point(3, 3)
        Me.tparlaylink.Name = "tparlaylink"
        Me.tparlaylink.Size = New System.Drawing.Size(294, 25)
        Me.tparlaylink.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.tparlaylink.TabIndex = 3
        Me.tparlaylink.Text = "Link Initial stake to Cumulative Total"
        '
        'tparlayratchet
        '
        Me.tparlayratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tparlayratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlayratchet.Location = New System.Drawing.Point(303, 3)
        Me.tparlayratchet.Name = "tparlayratchet"
        Me.tparlayratchet.Size = New System.Drawing.Size(386, 25)
        Me.tparlayratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.tparlayratchet.TabIndex = 356
        Me.tparlayratchet.Text = "Ratchet Mode - Never Decrease Initial Series Stake"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.parlayretainstakecheck)
        Me.GroupPanel2.Controls.Add(Me.winnings)
        Me.GroupPanel2.Controls.Add(Me.LabelX150)
        Me.GroupPanel2.Controls.Add(Me.parlaylistvalue)
        Me.GroupPanel2.Controls.Add(Me.parlaybespokecheck)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(14, 209)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(692, 159)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColor = System.Drawing.Color.Silver
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextColor = System.Drawing.Color.Black
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 376
        Me.GroupPanel2.Text = "Winnings Retention Options"
        '
        'parlayretainstakecheck
        '
        Me.parlayretainstakecheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlayretainstakecheck.Location = New System.Drawing.Point(18, 8)
        Me.parlayretainstakecheck.Name = "parlayretainstakecheck"
        Me.parlayretainstakecheck.Size = New System.Drawing.Size(199, 23)
        Me.parlayretainstakecheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.parlayretainstakecheck.TabIndex = 360
        Me.parlayretainstakecheck.Text = "Include Stake in Winnings"
        '
        'winnings
        '
        Me.winnings.ColumnCount = 2
        Me.winnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.winnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.winnings.Controls.Add(Me.LabelX164, 0, 0)
        Me.winnings.Controls.Add(Me.parlayretainv, 1, 0)
        Me.winnings.Location = New System.Drawing.Point(224, 3)
        Me.winnings.Name = "winnings"
        Me.winnings.RowCount = 1
        Me.winnings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.winnings.Size = New System.Drawing.Size(447, 32)
        Me.winnings.TabIndex = 359
        '
        'LabelX164
        '
        Me.LabelX164.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX164.Location = New System.Drawing.Point(3, 3)
        Me.LabelX164.Name = "LabelX164"
        Me.LabelX164.Size = New System.Drawing.Size(344, 26)
        Me.LabelX164.TabIndex = 354
        Me.LabelX164.Text = "Percentage of Winnings to Retain Per Winning Bet"
        '
        'parlayretainv
        '
        '
        '
        '
        Me.parlayretainv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.parlayretainv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlayretainv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.parlayretainv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlayretainv.Increment = 0.05R
        Me.parlayretainv.Location = New System.Drawing.Point(353, 3)
        Me.parlayretainv.MaxValue = 100.0R
        Me.parlayretainv.MinValue = 0.0R
        Me.parlayretainv.Name = "parlayretainv"
        Me.parlayretainv.ShowUpDown = True
        Me.parlayretainv.Size = New System.Drawing.Size(91, 25)
        Me.parlayretainv.TabIndex = 355
        '
        'LabelX150
        '
        Me.LabelX150.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX150.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX150.Location = New System.Drawing.Point(1, 65)
        Me.LabelX150.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX150.Name = "LabelX150"
        Me.LabelX150.Size = New System.Drawing.Size(349, 67)
        Me.LabelX150.TabIndex = 358
        Me.LabelX150.Text = resources.GetString("LabelX150.Text")
        Me.LabelX150.WordWrap = True
        '
        'parlaylistvalue
        '
        '
        '
        '
        Me.parlaylistvalue.Border.Class = "TextBoxBorder"
        Me.parlaylistvalue.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaylistvalue.Location = New System.Drawing.Point(355, 83)
        Me.parlaylistvalue.Name = "parlaylistvalue"
        Me.parlaylistvalue.PreventEnterBeep = True
        Me.parlaylistvalue.Size = New System.Drawing.Size(318, 25)
        Me.parlaylistvalue.TabIndex = 357
        '
        'parlaybespokecheck
        '
        Me.parlaybespokecheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaybespokecheck.Location = New System.Drawing.Point(83, 37)
        Me.parlaybespokecheck.Name = "parlaybespokecheck"
        Me.parlaybespokecheck.Size = New System.Drawing.Size(552, 23)
        Me.parlaybespokecheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.parlaybespokecheck.TabIndex = 356
        Me.parlaybespokecheck.Text = "Use Bespoke Retaining Percentage For Each Parlay Number (Overrides Above)"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TableLayoutPanel72)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(14, 50)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(692, 110)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColor = System.Drawing.Color.Silver
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextColor = System.Drawing.Color.Black
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 375
        Me.GroupPanel1.Text = "Additional Reset Options"
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.ColumnCount = 5
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel72.Controls.Add(Me.parlaytargetcheck, 0, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.parlaystopvalue, 4, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.parlayignorecheck, 3, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.tparlaydaily, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.parlaytargetvalue, 1, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.parlaystopcheck, 3, 0)
        Me.TableLayoutPanel72.Location = New System.Drawing.Point(6, 3)
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        Me.TableLayoutPanel72.RowCount = 2
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel72.Size = New System.Drawing.Size(671, 79)
        Me.TableLayoutPanel72.TabIndex = 376
        '
        'parlaytargetcheck
        '
        Me.parlaytargetcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.parlaytargetcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.parlaytargetcheck.Location = New System.Drawing.Point(2, 2)
        Me.parlaytargetcheck.Margin = New System.Windows.Forms.Padding(2)

    End Sub

End Class
