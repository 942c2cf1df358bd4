Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lthirteen.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lthirteen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lthirteen.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lthirteen.Increment = 0.01R
        Me.lthirteen.Location = New System.Drawing.Point(109, 240)
        Me.lthirteen.MaxValue = 100.0R
        Me.lthirteen.MinValue = 0.01R
        Me.lthirteen.Name = "lthirteen"
        Me.lthirteen.Size = New System.Drawing.Size(74, 25)
        Me.lthirteen.TabIndex = 37
        Me.lthirteen.Value = 1.0R
        '
        'ltwelve
        '
        '
        '
        '
        Me.ltwelve.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ltwelve.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ltwelve.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ltwelve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltwelve.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltwelve.Increment = 0.01R
        Me.ltwelve.Location = New System.Drawing.Point(109, 209)
        Me.ltwelve.MaxValue = 100.0R
        Me.ltwelve.MinValue = 0.01R
        Me.ltwelve.Name = "ltwelve"
        Me.ltwelve.Size = New System.Drawing.Size(74, 25)
        Me.ltwelve.TabIndex = 34
        Me.ltwelve.Value = 1.0R
        '
        'leleven
        '
        '
        '
        '
        Me.leleven.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.leleven.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.leleven.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.leleven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leleven.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leleven.Increment = 0.01R
        Me.leleven.Location = New System.Drawing.Point(109, 178)
        Me.leleven.MaxValue = 100.0R
        Me.leleven.MinValue = 0.01R
        Me.leleven.Name = "leleven"
        Me.leleven.Size = New System.Drawing.Size(74, 25)
        Me.leleven.TabIndex = 31
        Me.leleven.Value = 1.0R
        '
        'lten
        '
        '
        '
        '
        Me.lten.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lten.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lten.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lten.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lten.Increment = 0.01R
        Me.lten.Location = New System.Drawing.Point(109, 147)
        Me.lten.MaxValue = 100.0R
        Me.lten.MinValue = 0.01R
        Me.lten.Name = "lten"
        Me.lten.Size = New System.Drawing.Size(74, 25)
        Me.lten.TabIndex = 28
        Me.lten.Value = 1.0R
        '
        'lnine
        '
        '
        '
        '
        Me.lnine.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lnine.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lnine.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lnine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lnine.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnine.Increment = 0.01R
        Me.lnine.Location = New System.Drawing.Point(109, 116)
        Me.lnine.MaxValue = 100.0R
        Me.lnine.MinValue = 0.01R
        Me.lnine.Name = "lnine"
        Me.lnine.Size = New System.Drawing.Size(74, 25)
        Me.lnine.TabIndex = 25
        Me.lnine.Value = 1.0R
        '
        'leight
        '
        '
        '
        '
        Me.leight.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.leight.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.leight.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.leight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leight.Increment = 0.01R
        Me.leight.Location = New System.Drawing.Point(109, 85)
        Me.leight.MaxValue = 100.0R
        Me.leight.MinValue = 0.01R
        Me.leight.Name = "leight"
        Me.leight.Size = New System.Drawing.Size(74, 25)
        Me.leight.TabIndex = 22
        Me.leight.Value = 1.0R
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(109, 4)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(74, 74)
        Me.LabelX8.TabIndex = 439
        Me.LabelX8.Text = "Percentage % of Max Stake To Bet"
        Me.LabelX8.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX8.WordWrap = True
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(28, 4)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(74, 74)
        Me.LabelX7.TabIndex = 439
        Me.LabelX7.Text = "Odds Range"
        Me.LabelX7.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX7.WordWrap = True
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(190, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(44, 74)
        Me.LabelX2.TabIndex = 439
        Me.LabelX2.Text = "Switch to % Target Mode"
        Me.LabelX2.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX2.WordWrap = True
        '
        'starget13
        '
        Me.starget13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget13.Location = New System.Drawing.Point(190, 240)
        Me.starget13.Name = "starget13"
        Me.starget13.Size = New System.Drawing.Size(44, 28)
        Me.starget13.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget13.TabIndex = 38
        '
        'starget12
        '
        Me.starget12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget12.Location = New System.Drawing.Point(190, 209)
        Me.starget12.Name = "starget12"
        Me.starget12.Size = New System.Drawing.Size(44, 24)
        Me.starget12.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget12.TabIndex = 35
        '
        'starget11
        '
        Me.starget11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget11.Location = New System.Drawing.Point(190, 178)
        Me.starget11.Name = "starget11"
        Me.starget11.Size = New System.Drawing.Size(44, 24)
        Me.starget11.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget11.TabIndex = 32
        '
        'starget10
        '
        Me.starget10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget10.Location = New System.Drawing.Point(190, 147)
        Me.starget10.Name = "starget10"
        Me.starget10.Size = New System.Drawing.Size(44, 24)
        Me.starget10.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget10.TabIndex = 29
        '
        'starget9
        '
        Me.starget9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget9.Location = New System.Drawing.Point(190, 116)
        Me.starget9.Name = "starget9"
        Me.starget9.Size = New System.Drawing.Size(44, 24)
        Me.starget9.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget9.TabIndex = 26
        '
        'starget8
        '
        Me.starget8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget8.Location = New System.Drawing.Point(190, 85)
        Me.starget8.Name = "starget8"
        Me.starget8.Size = New System.Drawing.Size(44, 24)
        Me.starget8.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget8.TabIndex = 23
        '
        'LabelX82
        '
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX82.Location = New System.Drawing.Point(4, 85)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(17, 24)
        Me.LabelX82.TabIndex = 343
        Me.LabelX82.Text = "<"
        '
        'LabelX91
        '
        Me.LabelX91.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX91.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX91.Location = New System.Drawing.Point(3, 239)
        Me.LabelX91.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX91.Name = "LabelX91"
        Me.LabelX91.Size = New System.Drawing.Size(19, 30)
        Me.LabelX91.TabIndex = 434
        Me.LabelX91.Text = "=>"
        '
        's8
        '
        '
        '
        '
        Me.s8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s8.Increment = 0.1R
        Me.s8.Location = New System.Drawing.Point(28, 85)
        Me.s8.MaxValue = 1000.0R
        Me.s8.MinValue = 1.0R
        Me.s8.Name = "s8"
        Me.s8.ShowUpDown = True
        Me.s8.Size = New System.Drawing.Size(74, 25)
        Me.s8.TabIndex = 21
        Me.s8.Value = 4.0R
        '
        's9
        '
        '
        '
        '
        Me.s9.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s9.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s9.Increment = 0.1R
        Me.s9.Location = New System.Drawing.Point(28, 116)
        Me.s9.MaxValue = 1000.0R
        Me.s9.MinValue = 1.0R
        Me.s9.Name = "s9"
        Me.s9.ShowUpDown = True
        Me.s9.Size = New System.Drawing.Size(74, 25)
        Me.s9.TabIndex = 24
        Me.s9.Value = 4.5R
        '
        'LabelX83
        '
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX83.Location = New System.Drawing.Point(4, 116)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(17, 24)
        Me.LabelX83.TabIndex = 344
        Me.LabelX83.Text = "<"
        '
        's13
        '
        '
        '
        '
        Me.s13.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s13.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s13.Increment = 0.1R
        Me.s13.Location = New System.Drawing.Point(28, 240)
        Me.s13.MaxValue = 1000.0R
        Me.s13.MinValue = 1.0R
        Me.s13.Name = "s13"
        Me.s13.ShowUpDown = True
        Me.s13.Size = New System.Drawing.Size(74, 25)
        Me.s13.TabIndex = 36
        Me.s13.Value = 13.0R
        '
        'LabelX84
        '
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX84.Location = New System.Drawing.Point(4, 147)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(17, 24)
        Me.LabelX84.TabIndex = 345
        Me.LabelX84.Text = "<"
        '
        's10
        '
        '
        '
        '
        Me.s10.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s10.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s10.Increment = 0.1R
        Me.s10.Location = New System.Drawing.Point(28, 147)
        Me.s10.MaxValue = 1000.0R
        Me.s10.MinValue = 1.0R
        Me.s10.Name = "s10"
        Me.s10.ShowUpDown = True
        Me.s10.Size = New System.Drawing.Size(74, 25)
        Me.s10.TabIndex = 27
        Me.s10.Value = 5.5R
        '
        's12
        '
        '
        '
        '
        Me.s12.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s12.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s12.Increment = 0.1R
        Me.s12.Location = New System.Drawing.Point(28, 209)
        Me.s12.MaxValue = 1000.0R
        Me.s12.MinValue = 1.0R
        Me.s12.Name = "s12"
        Me.s12.ShowUpDown = True
        Me.s12.Size = New System.Drawing.Size(74, 25)
        Me.s12.TabIndex = 33
        Me.s12.Value = 13.0R
        '
        'LabelX85
        '
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX85.Location = New System.Drawing.Point(4, 178)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(17, 24)
        Me.LabelX85.TabIndex = 346
        Me.LabelX85.Text = "<"
        '
        's11
        '
        '
        '
        '
        Me.s11.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s11.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s11.Increment = 0.1R
        Me.s11.Location = New System.Drawing.Point(28, 178)
        Me.s11.MaxValue = 1000.0R
        Me.s11.MinValue = 1.0R
        Me.s11.Name = "s11"
        Me.s11.ShowUpDown = True
        Me.s11.Size = New System.Drawing.Size(74, 25)
        Me.s11.TabIndex = 30
        Me.s11.Value = 7.0R
        '
        'LabelX86
        '
        Me.LabelX86.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX86.Location = New System.Drawing.Point(4, 209)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(17, 24)
        Me.LabelX86.TabIndex = 347
        Me.LabelX86.Text = "<"
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel27.ColumnCount = 4
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.lseven, 2, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.lsix, 2, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.lfive, 2, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.lfour, 2, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.lthree, 2, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.ltwo, 2, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.lone, 2, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX6, 2, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX3, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.starget7, 3, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.starget6, 3, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.starget5, 3, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.starget4, 3, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.starget3, 3, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.starget2, 3, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.starget1, 3, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX75, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX76, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX77, 0, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX78, 0, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX79, 0, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX80, 0, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX81, 0, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.s1, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.s2, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.s3, 1, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.s4, 1, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.s5, 1, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.s6, 1, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.s7, 1, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.LabelX1, 3, 0)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(5, 4)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 8
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(240, 300)
        Me.TableLayoutPanel27.TabIndex = 433
        '
        'lseven
        '
        '
        '
        '
        Me.lseven.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lseven.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lseven.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lseven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lseven.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lseven.Increment = 0.01R
        Me.lseven.Location = New System.Drawing.Point(109, 271)
        Me.lseven.MaxValue = 100.0R
        Me.lseven.MinValue = 0.01R
        Me.lseven.Name = "lseven"
        Me.lseven.Size = New System.Drawing.Size(74, 25)
        Me.lseven.TabIndex = 19
        Me.lseven.Value = 1.0R
        '
        'lsix
        '
        '
        '
        '
        Me.lsix.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lsix.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lsix.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lsix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsix.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsix.Increment = 0.01R
        Me.lsix.Location = New System.Drawing.Point(109, 240)
        Me.lsix.MaxValue = 100.0R
        Me.lsix.MinValue = 0.01R
        Me.lsix.Name = "lsix"
        Me.lsix.Size = New System.Drawing.Size(74, 25)
        Me.lsix.TabIndex = 16
        Me.lsix.Value = 1.0R
        '
        'lfive
        '
        '
        '
        '
        Me.lfive.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lfive.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lfive.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lfive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lfive.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfive.Increment = 0.01R
        Me.lfive.Location = New System.Drawing.Point(109, 209)
        Me.lfive.MaxValue = 100.0R
        Me.lfive.MinValue = 0.01R
        Me.lfive.Name = "lfive"
        Me.lfive.Size = New System.Drawing.Size(74, 25)
        Me.lfive.TabIndex = 13
        Me.lfive.Value = 1.0R
        '
        'lfour
        '
        '
        '
        '
        Me.lfour.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lfour.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lfour.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lfour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lfour.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfour.Increment = 0.01R
        Me.lfour.Location = New System.Drawing.Point(109, 178)
        Me.lfour.MaxValue = 100.0R
        Me.lfour.MinValue = 0.01R
        Me.lfour.Name = "lfour"
        Me.lfour.Size = New System.Drawing.Size(74, 25)
        Me.lfour.TabIndex = 10
        Me.lfour.Value = 1.0R
        '
        'lthree
        '
        '
        '
        '
        Me.lthree.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lthree.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lthree.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lthree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lthree.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lthree.Increment = 0.01R
        Me.lthree.Location = New System.Drawing.Point(109, 147)
        Me.lthree.MaxValue = 100.0R
        Me.lthree.MinValue = 0.01R
        Me.lthree.Name = "lthree"
        Me.lthree.Size = New System.Drawing.Size(74, 25)
        Me.lthree.TabIndex = 7
        Me.lthree.Value = 1.0R
        '
        'ltwo
        '
        '
        '
        '
        Me.ltwo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ltwo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ltwo.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ltwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltwo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltwo.Increment = 0.01R
        Me.ltwo.Location = New System.Drawing.Point(109, 116)
        Me.ltwo.MaxValue = 100.0R
        Me.ltwo.MinValue = 0.01R
        Me.ltwo.Name = "ltwo"
        Me.ltwo.Size = New System.Drawing.Size(74, 25)
        Me.ltwo.TabIndex = 4
        Me.ltwo.Value = 1.0R
        '
        'lone
        '
        '
        '
        '
        Me.lone.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lone.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lone.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lone.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lone.Increment = 0.01R
        Me.lone.Location = New System.Drawing.Point(109, 85)
        Me.lone.MaxValue = 100.0R
        Me.lone.MinValue = 0.01R
        Me.lone.Name = "lone"
        Me.lone.Size = New System.Drawing.Size(74, 25)
        Me.lone.TabIndex = 1
        Me.lone.Value = 1.0R
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(109, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(74, 74)
        Me.LabelX6.TabIndex = 439
        Me.LabelX6.Text = "Percentage % of Max Stake To Bet"
        Me.LabelX6.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX6.WordWrap = True
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(28, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(74, 74)
        Me.LabelX3.TabIndex = 439
        Me.LabelX3.Text = "Odds Range"
        Me.LabelX3.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX3.WordWrap = True
        '
        'starget7
        '
        Me.starget7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget7.Location = New System.Drawing.Point(190, 271)
        Me.starget7.Name = "starget7"
        Me.starget7.Size = New System.Drawing.Size(46, 25)
        Me.starget7.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget7.TabIndex = 20
        '
        'starget6
        '
        Me.starget6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget6.Location = New System.Drawing.Point(190, 240)
        Me.starget6.Name = "starget6"
        Me.starget6.Size = New System.Drawing.Size(46, 24)
        Me.starget6.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget6.TabIndex = 17
        '
        'starget5
        '
        Me.starget5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget5.Location = New System.Drawing.Point(190, 209)
        Me.starget5.Name = "starget5"
        Me.starget5.Size = New System.Drawing.Size(46, 24)
        Me.starget5.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget5.TabIndex = 14
        '
        'starget4
        '
        Me.starget4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget4.Location = New System.Drawing.Point(190, 178)
        Me.starget4.Name = "starget4"
        Me.starget4.Size = New System.Drawing.Size(46, 24)
        Me.starget4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget4.TabIndex = 11
        '
        'starget3
        '
        Me.starget3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget3.Location = New System.Drawing.Point(190, 147)
        Me.starget3.Name = "starget3"
        Me.starget3.Size = New System.Drawing.Size(46, 24)
        Me.starget3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget3.TabIndex = 8
        '
        'starget2
        '
        Me.starget2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget2.Location = New System.Drawing.Point(190, 116)
        Me.starget2.Name = "starget2"
        Me.starget2.Size = New System.Drawing.Size(46, 24)
        Me.starget2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget2.TabIndex = 5
        '
        'starget1
        '
        Me.starget1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.starget1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.starget1.Location = New System.Drawing.Point(190, 85)
        Me.starget1.Name = "starget1"
        Me.starget1.Size = New System.Drawing.Size(46, 24)
        Me.starget1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.starget1.TabIndex = 2
        '
        'LabelX75
        '
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX75.Location = New System.Drawing.Point(4, 85)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(17, 24)
        Me.LabelX75.TabIndex = 336
        Me.LabelX75.Text = "<"
        '
        'LabelX76
        '
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX76.Location = New System.Drawing.Point(4, 116)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(17, 24)
        Me.LabelX76.TabIndex = 337
        Me.LabelX76.Text = "<"
        '
        'LabelX77
        '
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX77.Location = New System.Drawing.Point(4, 147)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(17, 24)
        Me.LabelX77.TabIndex = 338
        Me.LabelX77.Text = "<"
        '
        'LabelX78
        '
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX78.Location = New System.Drawing.Point(4, 178)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(17, 24)
        Me.LabelX78.TabIndex = 339
        Me.LabelX78.Text = "<"
        '
        'LabelX79
        '
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX79.Location = New System.Drawing.Point(4, 209)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(17, 24)
        Me.LabelX79.TabIndex = 340
        Me.LabelX79.Text = "<"
        '
        'LabelX80
        '
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX80.Location = New System.Drawing.Point(4, 240)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(17, 24)
        Me.LabelX80.TabIndex = 341
        Me.LabelX80.Text = "<"
        '
        'LabelX81
        '
        Me.LabelX81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX81.Location = New System.Drawing.Point(4, 271)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(17, 25)
        Me.LabelX81.TabIndex = 342
        Me.LabelX81.Text = "<"
        '
        's1
        '
        '
        '
        '
        Me.s1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s1.Increment = 0.1R
        Me.s1.Location = New System.Drawing.Point(28, 85)
        Me.s1.MaxValue = 1000.0R
        Me.s1.MinValue = 1.0R
        Me.s1.Name = "s1"
        Me.s1.ShowUpDown = True
        Me.s1.Size = New System.Drawing.Size(74, 25)
        Me.s1.TabIndex = 0
        Me.s1.Value = 2.1R
        '
        's2
        '
        '
        '
        '
        Me.s2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s2.Increment = 0.1R
        Me.s2.Location = New System.Drawing.Point(28, 116)
        Me.s2.MaxValue = 1000.0R
        Me.s2.MinValue = 1.0R
        Me.s2.Name = "s2"
        Me.s2.ShowUpDown = True
        Me.s2.Size = New System.Drawing.Size(74, 25)
        Me.s2.TabIndex = 3
        Me.s2.Value = 2.2R
        '
        's3
        '
        '
        '
        '
        Me.s3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s3.Increment = 0.1R
        Me.s3.Location = New System.Drawing.Point(28, 147)
        Me.s3.MaxValue = 1000.0R
        Me.s3.MinValue = 1.0R
        Me.s3.Name = "s3"
        Me.s3.ShowUpDown = True
        Me.s3.Size = New System.Drawing.Size(74, 25)
        Me.s3.TabIndex = 6
        Me.s3.Value = 2.3R
        '
        's4
        '
        '
        '
        '
        Me.s4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s4.Increment = 0.1R
        Me.s4.Location = New System.Drawing.Point(28, 178)
        Me.s4.MaxValue = 1000.0R
        Me.s4.MinValue = 1.0R
        Me.s4.Name = "s4"
        Me.s4.ShowUpDown = True
        Me.s4.Size = New System.Drawing.Size(74, 25)
        Me.s4.TabIndex = 9
        Me.s4.Value = 2.6R
        '
        's5
        '
        '
        '
        '
        Me.s5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s5.Increment = 0.1R
        Me.s5.Location = New System.Drawing.Point(28, 209)
        Me.s5.MaxValue = 1000.0R
        Me.s5.MinValue = 1.0R
        Me.s5.Name = "s5"
        Me.s5.ShowUpDown = True
        Me.s5.Size = New System.Drawing.Size(74, 25)
        Me.s5.TabIndex = 12
        Me.s5.Value = 3.0R
        '
        's6
        '
        '
        '
        '
        Me.s6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s6.Increment = 0.1R
        Me.s6.Location = New System.Drawing.Point(28, 240)
        Me.s6.MaxValue = 1000.0R
        Me.s6.MinValue = 1.0R
        Me.s6.Name = "s6"
        Me.s6.ShowUpDown = True
        Me.s6.Size = New System.Drawing.Size(74, 25)
        Me.s6.TabIndex = 15
        Me.s6.Value = 3.2R
        '
        's7
        '
        '
        '
        '
        Me.s7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.s7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.s7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s7.Increment = 0.1R
        Me.s7.Location = New System.Drawing.Point(28, 271)
        Me.s7.MaxValue = 1000.0R
        Me.s7.MinValue = 1.0R
        Me.s7.Name = "s7"
        Me.s7.ShowUpDown = True
        Me.s7.Size = New System.Drawing.Size(74, 25)
        Me.s7.TabIndex = 18
        Me.s7.Value = 3.5R
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(190, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(46, 74)
        Me.LabelX1.TabIndex = 438
        Me.LabelX1.Text = "Switch to % Target Mode"
        Me.LabelX1.TextOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.LabelX1.WordWrap = True
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "Secure"
        '
        'SuperTabControlPanel17
        '
        Me.SuperTabControlPanel17.Controls.Add(Me.Panel25)
        Me.SuperTabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel17.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel17.Name = "SuperTabControlPanel17"
        Me.SuperTabControlPanel17.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel17.TabIndex = 0
        Me.SuperTabControlPanel17.TabItem = Me.SuperTabItem17
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.Controls.Add(Me.TableLayoutPanel47)
        Me.Panel25.Controls.Add(Me.rt2link)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(722, 321)
        Me.Panel25.TabIndex = 2
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.ColumnCount = 2
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.rt2start, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.rt2per, 1, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.LabelX110, 0, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.rt2bets, 1, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.LabelX108, 0, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.LabelX109, 0, 0)
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(195, 81)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 3
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(253, 131)
        Me.TableLayoutPanel47.TabIndex = 352
        '
        'rt2start
        '
        '
        '
        '
        Me.rt2start.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rt2start.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rt2start.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rt2start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2start.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rt2start.Increment = 0.01R
        Me.rt2start.Location = New System.Drawing.Point(161, 8)
        Me.rt2start.Margin = New System.Windows.Forms.Padding(8)
        Me.rt2start.MaxValue = 100000000.0R
        Me.rt2start.MinValue = 10.0R
        Me.rt2start.Name = "rt2start"
        Me.rt2start.Size = New System.Drawing.Size(84, 25)
        Me.rt2start.TabIndex = 0
        Me.rt2start.Value = 100.0R
        '
        'rt2per
        '
        '
        '
        '
        Me.rt2per.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rt2per.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rt2per.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rt2per.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2per.Increment = 0.1R
        Me.rt2per.Location = New System.Drawing.Point(161, 51)
        Me.rt2per.Margin = New System.Windows.Forms.Padding(8)
        Me.rt2per.MaxValue = 100.0R
        Me.rt2per.MinValue = 0.1R
        Me.rt2per.Name = "rt2per"
        Me.rt2per.ShowUpDown = True
        Me.rt2per.Size = New System.Drawing.Size(84, 25)
        Me.rt2per.TabIndex = 1
        Me.rt2per.Value = 1.0R
        '
        'LabelX110
        '
        Me.LabelX110.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX110.Location = New System.Drawing.Point(3, 89)
        Me.LabelX110.Name = "LabelX110"
        Me.LabelX110.Size = New System.Drawing.Size(147, 39)
        Me.LabelX110.TabIndex = 351
        Me.LabelX110.Text = "Recovery Bets"
        Me.LabelX110.Visible = False
        '
        'rt2bets
        '
        '
        '
        '
        Me.rt2bets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.rt2bets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rt2bets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.rt2bets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2bets.Location = New System.Drawing.Point(163, 96)
        Me.rt2bets.Margin = New System.Windows.Forms.Padding(10)
        Me.rt2bets.MaxValue = 20
        Me.rt2bets.MinValue = 2
        Me.rt2bets.Name = "rt2bets"
        Me.rt2bets.ShowUpDown = True
        Me.rt2bets.Size = New System.Drawing.Size(80, 25)
        Me.rt2bets.TabIndex = 2
        Me.rt2bets.Value = 2
        Me.rt2bets.Visible = False
        '
        'LabelX108
        '
        Me.LabelX108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square

    End Sub

End Class
