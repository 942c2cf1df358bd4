Partial Class masterselections
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TableLayoutPanel74.Location = New System.Drawing.Point(10, 60)
        Me.TableLayoutPanel74.Name = "TableLayoutPanel74"
        Me.TableLayoutPanel74.RowCount = 3
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.Size = New System.Drawing.Size(762, 340)
        Me.TableLayoutPanel74.TabIndex = 517
        'Panel22
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.Controls.Add(Me.TableLayoutPanel75)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(1, 30)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(760, 309)
        Me.Panel22.TabIndex = 0
        'TableLayoutPanel75
        Me.TableLayoutPanel75.ColumnCount = 13
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance8, 9, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance1, 9, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance7, 9, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance6, 9, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance5, 9, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance4, 9, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance3, 9, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchance2, 9, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck8, 7, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck7, 7, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck6, 7, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck5, 7, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck4, 7, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck3, 7, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck2, 7, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavchancecheck1, 7, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd8, 11, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd7, 11, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd6, 11, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd5, 11, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd4, 11, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd3, 11, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd2, 11, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavadd1, 11, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax8, 5, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax7, 5, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax6, 5, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax5, 5, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax4, 5, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax3, 5, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax2, 5, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmax1, 5, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin8, 4, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin7, 4, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin6, 4, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin5, 4, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin4, 4, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin3, 4, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin2, 4, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavmin1, 4, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank8, 3, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank7, 3, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank6, 3, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank5, 3, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank4, 3, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank3, 3, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank2, 3, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavrank1, 3, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck8, 1, 8)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck7, 1, 7)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck6, 1, 6)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck5, 1, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck2, 1, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck1, 1, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck3, 1, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.afavcheck4, 1, 4)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX101, 4, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX102, 5, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX104, 10, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX105, 0, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX100, 3, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LabelX92, 6, 0)
        Me.TableLayoutPanel75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel75.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel75.Name = "TableLayoutPanel75"
        Me.TableLayoutPanel75.RowCount = 9
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel75.Size = New System.Drawing.Size(760, 309)
        Me.TableLayoutPanel75.TabIndex = 70
        'afavchance8
        Me.afavchance8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance8.Increment = 0.01R
        Me.afavchance8.Location = New System.Drawing.Point(468, 273)
        Me.afavchance8.MaxValue = 100.0R
        Me.afavchance8.MinValue = 0.01R
        Me.afavchance8.Name = "afavchance8"
        Me.afavchance8.ShowUpDown = True
        Me.afavchance8.Size = New System.Drawing.Size(94, 25)
        Me.afavchance8.TabIndex = 540
        Me.afavchance8.Value = 5
        'afavchance1
        Me.afavchance1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance1.Increment = 0.01R
        Me.afavchance1.Location = New System.Drawing.Point(468, 28)
        Me.afavchance1.MaxValue = 100.0R
        Me.afavchance1.MinValue = 0.01R
        Me.afavchance1.Name = "afavchance1"
        Me.afavchance1.ShowUpDown = True
        Me.afavchance1.Size = New System.Drawing.Size(94, 25)
        Me.afavchance1.TabIndex = 533
        Me.afavchance1.Value = 5
        'afavchance7
        Me.afavchance7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance7.Increment = 0.01R
        Me.afavchance7.Location = New System.Drawing.Point(468, 238)
        Me.afavchance7.MaxValue = 100.0R
        Me.afavchance7.MinValue = 0.01R
        Me.afavchance7.Name = "afavchance7"
        Me.afavchance7.ShowUpDown = True
        Me.afavchance7.Size = New System.Drawing.Size(94, 25)
        Me.afavchance7.TabIndex = 539
        Me.afavchance7.Value = 5
        'afavchance6
        Me.afavchance6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance6.Increment = 0.01R
        Me.afavchance6.Location = New System.Drawing.Point(468, 203)
        Me.afavchance6.MaxValue = 100.0R
        Me.afavchance6.MinValue = 0.01R
        Me.afavchance6.Name = "afavchance6"
        Me.afavchance6.ShowUpDown = True
        Me.afavchance6.Size = New System.Drawing.Size(94, 25)
        Me.afavchance6.TabIndex = 538
        Me.afavchance6.Value = 5
        'afavchance5
        Me.afavchance5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance5.Increment = 0.01R
        Me.afavchance5.Location = New System.Drawing.Point(468, 168)
        Me.afavchance5.MaxValue = 100.0R
        Me.afavchance5.MinValue = 0.01R
        Me.afavchance5.Name = "afavchance5"
        Me.afavchance5.ShowUpDown = True
        Me.afavchance5.Size = New System.Drawing.Size(94, 25)
        Me.afavchance5.TabIndex = 537
        Me.afavchance5.Value = 5
        'afavchance4
        Me.afavchance4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance4.Increment = 0.01R
        Me.afavchance4.Location = New System.Drawing.Point(468, 133)
        Me.afavchance4.MaxValue = 100.0R
        Me.afavchance4.MinValue = 0.01R
        Me.afavchance4.Name = "afavchance4"
        Me.afavchance4.ShowUpDown = True
        Me.afavchance4.Size = New System.Drawing.Size(94, 25)
        Me.afavchance4.TabIndex = 536
        Me.afavchance4.Value = 5
        'afavchance3
        Me.afavchance3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance3.Increment = 0.01R
        Me.afavchance3.Location = New System.Drawing.Point(468, 98)
        Me.afavchance3.MaxValue = 100.0R
        Me.afavchance3.MinValue = 0.01R
        Me.afavchance3.Name = "afavchance3"
        Me.afavchance3.ShowUpDown = True
        Me.afavchance3.Size = New System.Drawing.Size(94, 25)
        Me.afavchance3.TabIndex = 535
        Me.afavchance3.Value = 5
        'afavchance2
        Me.afavchance2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavchance2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchance2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavchance2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchance2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchance2.Increment = 0.01R
        Me.afavchance2.Location = New System.Drawing.Point(468, 63)
        Me.afavchance2.MaxValue = 100.0R
        Me.afavchance2.MinValue = 0.01R
        Me.afavchance2.Name = "afavchance2"
        Me.afavchance2.ShowUpDown = True
        Me.afavchance2.Size = New System.Drawing.Size(94, 25)
        Me.afavchance2.TabIndex = 534
        Me.afavchance2.Value = 5
        'afavchancecheck8
        Me.afavchancecheck8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck8.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck8.BackgroundStyle.WordWrap = True
        Me.afavchancecheck8.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck8.Location = New System.Drawing.Point(428, 273)
        Me.afavchancecheck8.Name = "afavchancecheck8"
        Me.afavchancecheck8.Size = New System.Drawing.Size(24, 33)
        Me.afavchancecheck8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck8.TabIndex = 518
        'afavchancecheck7
        Me.afavchancecheck7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck7.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck7.BackgroundStyle.WordWrap = True
        Me.afavchancecheck7.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck7.Location = New System.Drawing.Point(428, 238)
        Me.afavchancecheck7.Name = "afavchancecheck7"
        Me.afavchancecheck7.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck7.TabIndex = 518
        'afavchancecheck6
        Me.afavchancecheck6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck6.BackgroundStyle.WordWrap = True
        Me.afavchancecheck6.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck6.Location = New System.Drawing.Point(428, 203)
        Me.afavchancecheck6.Name = "afavchancecheck6"
        Me.afavchancecheck6.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck6.TabIndex = 518
        'afavchancecheck5
        Me.afavchancecheck5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck5.BackgroundStyle.WordWrap = True
        Me.afavchancecheck5.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck5.Location = New System.Drawing.Point(428, 168)
        Me.afavchancecheck5.Name = "afavchancecheck5"
        Me.afavchancecheck5.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck5.TabIndex = 518
        'afavchancecheck4
        Me.afavchancecheck4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck4.BackgroundStyle.WordWrap = True
        Me.afavchancecheck4.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck4.Location = New System.Drawing.Point(428, 133)
        Me.afavchancecheck4.Name = "afavchancecheck4"
        Me.afavchancecheck4.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck4.TabIndex = 518
        'afavchancecheck3
        Me.afavchancecheck3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck3.BackgroundStyle.WordWrap = True
        Me.afavchancecheck3.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck3.Location = New System.Drawing.Point(428, 98)
        Me.afavchancecheck3.Name = "afavchancecheck3"
        Me.afavchancecheck3.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck3.TabIndex = 518
        'afavchancecheck2
        Me.afavchancecheck2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck2.BackgroundStyle.WordWrap = True
        Me.afavchancecheck2.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck2.Location = New System.Drawing.Point(428, 63)
        Me.afavchancecheck2.Name = "afavchancecheck2"
        Me.afavchancecheck2.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck2.TabIndex = 518
        'afavchancecheck1
        Me.afavchancecheck1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavchancecheck1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavchancecheck1.BackgroundStyle.WordWrap = True
        Me.afavchancecheck1.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavchancecheck1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavchancecheck1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavchancecheck1.Location = New System.Drawing.Point(428, 28)
        Me.afavchancecheck1.Name = "afavchancecheck1"
        Me.afavchancecheck1.Size = New System.Drawing.Size(24, 29)
        Me.afavchancecheck1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavchancecheck1.TabIndex = 518
        'afavadd8
        Me.afavadd8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd8.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd8.BackgroundStyle.WordWrap = True
        Me.afavadd8.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd8.Location = New System.Drawing.Point(648, 273)
        Me.afavadd8.Name = "afavadd8"
        Me.afavadd8.Size = New System.Drawing.Size(29, 33)
        Me.afavadd8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd8.TabIndex = 72
        'afavadd7
        Me.afavadd7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd7.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd7.BackgroundStyle.WordWrap = True
        Me.afavadd7.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd7.Location = New System.Drawing.Point(648, 238)
        Me.afavadd7.Name = "afavadd7"
        Me.afavadd7.Size = New System.Drawing.Size(29, 29)
        Me.afavadd7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd7.TabIndex = 72
        'afavadd6
        Me.afavadd6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd6.BackgroundStyle.WordWrap = True
        Me.afavadd6.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd6.Location = New System.Drawing.Point(648, 203)
        Me.afavadd6.Name = "afavadd6"
        Me.afavadd6.Size = New System.Drawing.Size(29, 29)
        Me.afavadd6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd6.TabIndex = 72
        'afavadd5
        Me.afavadd5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd5.BackgroundStyle.WordWrap = True
        Me.afavadd5.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd5.Location = New System.Drawing.Point(648, 168)
        Me.afavadd5.Name = "afavadd5"
        Me.afavadd5.Size = New System.Drawing.Size(29, 29)
        Me.afavadd5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd5.TabIndex = 72
        'afavadd4
        Me.afavadd4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd4.BackgroundStyle.WordWrap = True
        Me.afavadd4.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd4.Location = New System.Drawing.Point(648, 133)
        Me.afavadd4.Name = "afavadd4"
        Me.afavadd4.Size = New System.Drawing.Size(29, 29)
        Me.afavadd4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd4.TabIndex = 72
        'afavadd3
        Me.afavadd3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd3.BackgroundStyle.WordWrap = True
        Me.afavadd3.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd3.Location = New System.Drawing.Point(648, 98)
        Me.afavadd3.Name = "afavadd3"
        Me.afavadd3.Size = New System.Drawing.Size(29, 29)
        Me.afavadd3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd3.TabIndex = 72
        'afavadd2
        Me.afavadd2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd2.BackgroundStyle.WordWrap = True
        Me.afavadd2.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd2.Location = New System.Drawing.Point(648, 63)
        Me.afavadd2.Name = "afavadd2"
        Me.afavadd2.Size = New System.Drawing.Size(29, 29)
        Me.afavadd2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd2.TabIndex = 72
        'afavadd1
        Me.afavadd1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavadd1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.afavadd1.BackgroundStyle.WordWrap = True
        Me.afavadd1.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.afavadd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavadd1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavadd1.Location = New System.Drawing.Point(648, 28)
        Me.afavadd1.Name = "afavadd1"
        Me.afavadd1.Size = New System.Drawing.Size(29, 29)
        Me.afavadd1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.afavadd1.TabIndex = 71
        'afavmax8
        Me.afavmax8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax8.Increment = 0.01R
        Me.afavmax8.Location = New System.Drawing.Point(258, 273)
        Me.afavmax8.MaxValue = 1000.0R
        Me.afavmax8.MinValue = 1.0R
        Me.afavmax8.Name = "afavmax8"
        Me.afavmax8.ShowUpDown = True
        Me.afavmax8.Size = New System.Drawing.Size(94, 25)
        Me.afavmax8.TabIndex = 517
        Me.afavmax8.Value = 1000
        'afavmax7
        Me.afavmax7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax7.Increment = 0.01R
        Me.afavmax7.Location = New System.Drawing.Point(258, 238)
        Me.afavmax7.MaxValue = 1000.0R
        Me.afavmax7.MinValue = 1.0R
        Me.afavmax7.Name = "afavmax7"
        Me.afavmax7.ShowUpDown = True
        Me.afavmax7.Size = New System.Drawing.Size(94, 25)
        Me.afavmax7.TabIndex = 517
        Me.afavmax7.Value = 1000
        'afavmax6
        Me.afavmax6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax6.Increment = 0.01R
        Me.afavmax6.Location = New System.Drawing.Point(258, 203)
        Me.afavmax6.MaxValue = 1000.0R
        Me.afavmax6.MinValue = 1.0R
        Me.afavmax6.Name = "afavmax6"
        Me.afavmax6.ShowUpDown = True
        Me.afavmax6.Size = New System.Drawing.Size(94, 25)
        Me.afavmax6.TabIndex = 517
        Me.afavmax6.Value = 1000
        'afavmax5
        Me.afavmax5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax5.Increment = 0.01R
        Me.afavmax5.Location = New System.Drawing.Point(258, 168)
        Me.afavmax5.MaxValue = 1000.0R
        Me.afavmax5.MinValue = 1.0R
        Me.afavmax5.Name = "afavmax5"
        Me.afavmax5.ShowUpDown = True
        Me.afavmax5.Size = New System.Drawing.Size(94, 25)
        Me.afavmax5.TabIndex = 517
        Me.afavmax5.Value = 1000
        'afavmax4
        Me.afavmax4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax4.Increment = 0.01R
        Me.afavmax4.Location = New System.Drawing.Point(258, 133)
        Me.afavmax4.MaxValue = 1000.0R
        Me.afavmax4.MinValue = 1.0R
        Me.afavmax4.Name = "afavmax4"
        Me.afavmax4.ShowUpDown = True
        Me.afavmax4.Size = New System.Drawing.Size(94, 25)
        Me.afavmax4.TabIndex = 517
        Me.afavmax4.Value = 1000
        'afavmax3
        Me.afavmax3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax3.Increment = 0.01R
        Me.afavmax3.Location = New System.Drawing.Point(258, 98)
        Me.afavmax3.MaxValue = 1000.0R
        Me.afavmax3.MinValue = 1.0R
        Me.afavmax3.Name = "afavmax3"
        Me.afavmax3.ShowUpDown = True
        Me.afavmax3.Size = New System.Drawing.Size(94, 25)
        Me.afavmax3.TabIndex = 517
        Me.afavmax3.Value = 1000
        'afavmax2
        Me.afavmax2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax2.Increment = 0.01R
        Me.afavmax2.Location = New System.Drawing.Point(258, 63)
        Me.afavmax2.MaxValue = 1000.0R
        Me.afavmax2.MinValue = 1.0R
        Me.afavmax2.Name = "afavmax2"
        Me.afavmax2.ShowUpDown = True
        Me.afavmax2.Size = New System.Drawing.Size(94, 25)
        Me.afavmax2.TabIndex = 517
        Me.afavmax2.Value = 1000
        'afavmax1
        Me.afavmax1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmax1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmax1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmax1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmax1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmax1.Increment = 0.01R
        Me.afavmax1.Location = New System.Drawing.Point(258, 28)
        Me.afavmax1.MaxValue = 1000.0R
        Me.afavmax1.MinValue = 1.0R
        Me.afavmax1.Name = "afavmax1"
        Me.afavmax1.ShowUpDown = True
        Me.afavmax1.Size = New System.Drawing.Size(94, 25)
        Me.afavmax1.TabIndex = 516
        Me.afavmax1.Value = 1000
        'afavmin8
        Me.afavmin8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin8.Increment = 0.01R
        Me.afavmin8.Location = New System.Drawing.Point(158, 273)
        Me.afavmin8.MaxValue = 1000.0R
        Me.afavmin8.MinValue = 1.0R
        Me.afavmin8.Name = "afavmin8"
        Me.afavmin8.ShowUpDown = True
        Me.afavmin8.Size = New System.Drawing.Size(94, 25)
        Me.afavmin8.TabIndex = 518
        Me.afavmin8.Value = 1
        'afavmin7
        Me.afavmin7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin7.Increment = 0.01R
        Me.afavmin7.Location = New System.Drawing.Point(158, 238)
        Me.afavmin7.MaxValue = 1000.0R
        Me.afavmin7.MinValue = 1.0R
        Me.afavmin7.Name = "afavmin7"
        Me.afavmin7.ShowUpDown = True
        Me.afavmin7.Size = New System.Drawing.Size(94, 25)
        Me.afavmin7.TabIndex = 518
        Me.afavmin7.Value = 1
        'afavmin6
        Me.afavmin6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin6.Increment = 0.01R
        Me.afavmin6.Location = New System.Drawing.Point(158, 203)
        Me.afavmin6.MaxValue = 1000.0R
        Me.afavmin6.MinValue = 1.0R
        Me.afavmin6.Name = "afavmin6"
        Me.afavmin6.ShowUpDown = True
        Me.afavmin6.Size = New System.Drawing.Size(94, 25)
        Me.afavmin6.TabIndex = 518
        Me.afavmin6.Value = 1
        'afavmin5
        Me.afavmin5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin5.Increment = 0.01R
        Me.afavmin5.Location = New System.Drawing.Point(158, 168)
        Me.afavmin5.MaxValue = 1000.0R
        Me.afavmin5.MinValue = 1.0R
        Me.afavmin5.Name = "afavmin5"
        Me.afavmin5.ShowUpDown = True
        Me.afavmin5.Size = New System.Drawing.Size(94, 25)
        Me.afavmin5.TabIndex = 518
        Me.afavmin5.Value = 1
        'afavmin4
        Me.afavmin4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin4.Increment = 0.01R
        Me.afavmin4.Location = New System.Drawing.Point(158, 133)
        Me.afavmin4.MaxValue = 1000.0R
        Me.afavmin4.MinValue = 1.0R
        Me.afavmin4.Name = "afavmin4"
        Me.afavmin4.ShowUpDown = True
        Me.afavmin4.Size = New System.Drawing.Size(94, 25)
        Me.afavmin4.TabIndex = 518
        Me.afavmin4.Value = 1
        'afavmin3
        Me.afavmin3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin3.Increment = 0.01R
        Me.afavmin3.Location = New System.Drawing.Point(158, 98)
        Me.afavmin3.MaxValue = 1000.0R
        Me.afavmin3.MinValue = 1.0R
        Me.afavmin3.Name = "afavmin3"
        Me.afavmin3.ShowUpDown = True
        Me.afavmin3.Size = New System.Drawing.Size(94, 25)
        Me.afavmin3.TabIndex = 518
        Me.afavmin3.Value = 1
        'afavmin2
        Me.afavmin2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin2.Increment = 0.01R
        Me.afavmin2.Location = New System.Drawing.Point(158, 63)
        Me.afavmin2.MaxValue = 1000.0R
        Me.afavmin2.MinValue = 1.0R
        Me.afavmin2.Name = "afavmin2"
        Me.afavmin2.ShowUpDown = True
        Me.afavmin2.Size = New System.Drawing.Size(94, 25)
        Me.afavmin2.TabIndex = 518
        Me.afavmin2.Value = 1
        'afavmin1
        Me.afavmin1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavmin1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavmin1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.afavmin1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.afavmin1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afavmin1.Increment = 0.01R
        Me.afavmin1.Location = New System.Drawing.Point(158, 28)
        Me.afavmin1.MaxValue = 1000.0R
        Me.afavmin1.MinValue = 1.0R
        Me.afavmin1.Name = "afavmin1"
        Me.afavmin1.ShowUpDown = True
        Me.afavmin1.Size = New System.Drawing.Size(94, 25)
        Me.afavmin1.TabIndex = 517
        Me.afavmin1.Value = 1
        'afavrank8
        Me.afavrank8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.afavrank8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.afavrank8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    End Sub
End Class
