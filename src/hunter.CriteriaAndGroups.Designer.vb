Partial Class hunter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        t4.Size = New System.Drawing.Size(71, 23)
        t4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        t4.TabIndex = 10
        t3.DisplayMember = "Text"
        t3.Dock = System.Windows.Forms.DockStyle.Fill
        t3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        t3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        t3.FormattingEnabled = True
        t3.ItemHeight = 17
        t3.Location = New System.Drawing.Point(415, 72)
        t3.Margin = New System.Windows.Forms.Padding(2)
        t3.Name = "t3"
        t3.Size = New System.Drawing.Size(71, 23)
        t3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        t3.TabIndex = 10
        t2.DisplayMember = "Text"
        t2.Dock = System.Windows.Forms.DockStyle.Fill
        t2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        t2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        t2.FormattingEnabled = True
        t2.ItemHeight = 17
        t2.Location = New System.Drawing.Point(415, 46)
        t2.Margin = New System.Windows.Forms.Padding(2)
        t2.Name = "t2"
        t2.Size = New System.Drawing.Size(71, 23)
        t2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        t2.TabIndex = 10
        t1.DisplayMember = "Text"
        t1.Dock = System.Windows.Forms.DockStyle.Fill
        t1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        t1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        t1.FormattingEnabled = True
        t1.ItemHeight = 17
        t1.Location = New System.Drawing.Point(415, 20)
        t1.Margin = New System.Windows.Forms.Padding(2)
        t1.Name = "t1"
        t1.Size = New System.Drawing.Size(71, 23)
        t1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        t1.TabIndex = 10
        LabelX6.BackColor = System.Drawing.Color.SteelBlue
        LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX6.ForeColor = System.Drawing.Color.White
        LabelX6.Location = New System.Drawing.Point(413, 0)
        LabelX6.Margin = New System.Windows.Forms.Padding(0)
        LabelX6.Name = "LabelX6"
        LabelX6.Size = New System.Drawing.Size(75, 18)
        LabelX6.TabIndex = 10
        LabelX6.Text = "True/False"
        LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        s5.DisplayMember = "Text"
        s5.Dock = System.Windows.Forms.DockStyle.Fill
        s5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        s5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        s5.FormattingEnabled = True
        s5.ItemHeight = 17
        s5.Location = New System.Drawing.Point(305, 124)
        s5.Margin = New System.Windows.Forms.Padding(2)
        s5.Name = "s5"
        s5.Size = New System.Drawing.Size(106, 23)
        s5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        s5.TabIndex = 10
        s4.DisplayMember = "Text"
        s4.Dock = System.Windows.Forms.DockStyle.Fill
        s4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        s4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        s4.FormattingEnabled = True
        s4.ItemHeight = 17
        s4.Location = New System.Drawing.Point(305, 98)
        s4.Margin = New System.Windows.Forms.Padding(2)
        s4.Name = "s4"
        s4.Size = New System.Drawing.Size(106, 23)
        s4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        s4.TabIndex = 10
        s3.DisplayMember = "Text"
        s3.Dock = System.Windows.Forms.DockStyle.Fill
        s3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        s3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        s3.FormattingEnabled = True
        s3.ItemHeight = 17
        s3.Location = New System.Drawing.Point(305, 72)
        s3.Margin = New System.Windows.Forms.Padding(2)
        s3.Name = "s3"
        s3.Size = New System.Drawing.Size(106, 23)
        s3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        s3.TabIndex = 10
        s2.DisplayMember = "Text"
        s2.Dock = System.Windows.Forms.DockStyle.Fill
        s2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        s2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        s2.FormattingEnabled = True
        s2.ItemHeight = 17
        s2.Location = New System.Drawing.Point(305, 46)
        s2.Margin = New System.Windows.Forms.Padding(2)
        s2.Name = "s2"
        s2.Size = New System.Drawing.Size(106, 23)
        s2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        s2.TabIndex = 10
        s1.DisplayMember = "Text"
        s1.Dock = System.Windows.Forms.DockStyle.Fill
        s1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        s1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        s1.FormattingEnabled = True
        s1.ItemHeight = 17
        s1.Location = New System.Drawing.Point(305, 20)
        s1.Margin = New System.Windows.Forms.Padding(2)
        s1.Name = "s1"
        s1.Size = New System.Drawing.Size(106, 23)
        s1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        s1.TabIndex = 9
        LabelX5.BackColor = System.Drawing.Color.SteelBlue
        LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX5.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX5.ForeColor = System.Drawing.Color.White
        LabelX5.Location = New System.Drawing.Point(303, 0)
        LabelX5.Margin = New System.Windows.Forms.Padding(0)
        LabelX5.Name = "LabelX5"
        LabelX5.Size = New System.Drawing.Size(110, 18)
        LabelX5.TabIndex = 9
        LabelX5.Text = "String Op."
        LabelX5.TextAlignment = System.Drawing.StringAlignment.Center
        v5.Border.Class = "TextBoxBorder"
        v5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        v5.ContextMenuStrip = Me.ContextMenuStrip1
        v5.Dock = System.Windows.Forms.DockStyle.Fill
        v5.Location = New System.Drawing.Point(490, 124)
        v5.Margin = New System.Windows.Forms.Padding(2)
        v5.Name = "v5"
        v5.PreventEnterBeep = True
        v5.Size = New System.Drawing.Size(116, 22)
        v5.TabIndex = 7
        v5.WatermarkText = "Add Value"
        v4.Border.Class = "TextBoxBorder"
        v4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        v4.ContextMenuStrip = Me.ContextMenuStrip1
        v4.Dock = System.Windows.Forms.DockStyle.Fill
        v4.Location = New System.Drawing.Point(490, 98)
        v4.Margin = New System.Windows.Forms.Padding(2)
        v4.Name = "v4"
        v4.PreventEnterBeep = True
        v4.Size = New System.Drawing.Size(116, 22)
        v4.TabIndex = 7
        v4.WatermarkText = "Add Value"
        v3.Border.Class = "TextBoxBorder"
        v3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        v3.ContextMenuStrip = Me.ContextMenuStrip1
        v3.Dock = System.Windows.Forms.DockStyle.Fill
        v3.Location = New System.Drawing.Point(490, 72)
        v3.Margin = New System.Windows.Forms.Padding(2)
        v3.Name = "v3"
        v3.PreventEnterBeep = True
        v3.Size = New System.Drawing.Size(116, 22)
        v3.TabIndex = 7
        v3.WatermarkText = "Add Value"
        v2.Border.Class = "TextBoxBorder"
        v2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        v2.ContextMenuStrip = Me.ContextMenuStrip1
        v2.Dock = System.Windows.Forms.DockStyle.Fill
        v2.Location = New System.Drawing.Point(490, 46)
        v2.Margin = New System.Windows.Forms.Padding(2)
        v2.Name = "v2"
        v2.PreventEnterBeep = True
        v2.Size = New System.Drawing.Size(116, 22)
        v2.TabIndex = 7
        v2.WatermarkText = "Add Value"
        LabelX4.BackColor = System.Drawing.Color.SteelBlue
        LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX4.ForeColor = System.Drawing.Color.White
        LabelX4.Location = New System.Drawing.Point(488, 0)
        LabelX4.Margin = New System.Windows.Forms.Padding(0)
        LabelX4.Name = "LabelX4"
        LabelX4.Size = New System.Drawing.Size(120, 18)
        LabelX4.TabIndex = 2
        LabelX4.Text = "Value"
        LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        o5.DisplayMember = "Text"
        o5.Dock = System.Windows.Forms.DockStyle.Fill
        o5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        o5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        o5.FormattingEnabled = True
        o5.ItemHeight = 17
        o5.Location = New System.Drawing.Point(230, 124)
        o5.Margin = New System.Windows.Forms.Padding(2)
        o5.Name = "o5"
        o5.Size = New System.Drawing.Size(71, 23)
        o5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        o5.TabIndex = 4
        o4.DisplayMember = "Text"
        o4.Dock = System.Windows.Forms.DockStyle.Fill
        o4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        o4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        o4.FormattingEnabled = True
        o4.ItemHeight = 17
        o4.Location = New System.Drawing.Point(230, 98)
        o4.Margin = New System.Windows.Forms.Padding(2)
        o4.Name = "o4"
        o4.Size = New System.Drawing.Size(71, 23)
        o4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        o4.TabIndex = 4
        o3.DisplayMember = "Text"
        o3.Dock = System.Windows.Forms.DockStyle.Fill
        o3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        o3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        o3.FormattingEnabled = True
        o3.ItemHeight = 17
        o3.Location = New System.Drawing.Point(230, 72)
        o3.Margin = New System.Windows.Forms.Padding(2)
        o3.Name = "o3"
        o3.Size = New System.Drawing.Size(71, 23)
        o3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        o3.TabIndex = 4
        o1.DisplayMember = "Text"
        o1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        o1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        o1.FormattingEnabled = True
        o1.ItemHeight = 17
        o1.Location = New System.Drawing.Point(230, 20)
        o1.Margin = New System.Windows.Forms.Padding(2)
        o1.Name = "o1"
        o1.Size = New System.Drawing.Size(71, 23)
        o1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        o1.TabIndex = 3
        c5.DisplayMember = "Text"
        c5.Dock = System.Windows.Forms.DockStyle.Fill
        c5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c5.FormattingEnabled = True
        c5.ItemHeight = 17
        c5.Location = New System.Drawing.Point(42, 124)
        c5.Margin = New System.Windows.Forms.Padding(2)
        c5.Name = "c5"
        c5.Size = New System.Drawing.Size(184, 23)
        c5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c5.TabIndex = 2
        c4.DisplayMember = "Text"
        c4.Dock = System.Windows.Forms.DockStyle.Fill
        c4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c4.FormattingEnabled = True
        c4.ItemHeight = 17
        c4.Location = New System.Drawing.Point(42, 98)
        c4.Margin = New System.Windows.Forms.Padding(2)
        c4.Name = "c4"
        c4.Size = New System.Drawing.Size(184, 23)
        c4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c4.TabIndex = 2
        c3.DisplayMember = "Text"
        c3.Dock = System.Windows.Forms.DockStyle.Fill
        c3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c3.FormattingEnabled = True
        c3.ItemHeight = 17
        c3.Location = New System.Drawing.Point(42, 72)
        c3.Margin = New System.Windows.Forms.Padding(2)
        c3.Name = "c3"
        c3.Size = New System.Drawing.Size(184, 23)
        c3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c3.TabIndex = 2
        c2.DisplayMember = "Text"
        c2.Dock = System.Windows.Forms.DockStyle.Fill
        c2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c2.FormattingEnabled = True
        c2.ItemHeight = 17
        c2.Location = New System.Drawing.Point(42, 46)
        c2.Margin = New System.Windows.Forms.Padding(2)
        c2.Name = "c2"
        c2.Size = New System.Drawing.Size(184, 23)
        c2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c2.TabIndex = 2
        f5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        f5.CheckSignSize = New System.Drawing.Size(20, 20)
        f5.Dock = System.Windows.Forms.DockStyle.Fill
        f5.Location = New System.Drawing.Point(13, 125)
        f5.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        f5.Name = "f5"
        f5.Size = New System.Drawing.Size(24, 20)
        f5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        f5.TabIndex = 2
        f4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        f4.CheckSignSize = New System.Drawing.Size(20, 20)
        f4.Dock = System.Windows.Forms.DockStyle.Fill
        f4.Location = New System.Drawing.Point(13, 99)
        f4.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        f4.Name = "f4"
        f4.Size = New System.Drawing.Size(24, 20)
        f4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        f4.TabIndex = 2
        f3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        f3.CheckSignSize = New System.Drawing.Size(20, 20)
        f3.Dock = System.Windows.Forms.DockStyle.Fill
        f3.Location = New System.Drawing.Point(13, 73)
        f3.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        f3.Name = "f3"
        f3.Size = New System.Drawing.Size(24, 20)
        f3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        f3.TabIndex = 2
        f2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        f2.CheckSignSize = New System.Drawing.Size(20, 20)
        f2.Dock = System.Windows.Forms.DockStyle.Fill
        f2.Location = New System.Drawing.Point(13, 47)
        f2.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        f2.Name = "f2"
        f2.Size = New System.Drawing.Size(24, 20)
        f2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        f2.TabIndex = 2
        f1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        f1.CheckSignSize = New System.Drawing.Size(20, 20)
        f1.Dock = System.Windows.Forms.DockStyle.Fill
        f1.Location = New System.Drawing.Point(13, 21)
        f1.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        f1.Name = "f1"
        f1.Size = New System.Drawing.Size(24, 20)
        f1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        f1.TabIndex = 0
        LabelX1.BackColor = System.Drawing.Color.SteelBlue
        LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX1.ForeColor = System.Drawing.Color.White
        LabelX1.Location = New System.Drawing.Point(0, 0)
        LabelX1.Margin = New System.Windows.Forms.Padding(0)
        LabelX1.Name = "LabelX1"
        LabelX1.Size = New System.Drawing.Size(40, 18)
        LabelX1.TabIndex = 1
        LabelX1.Text = "On/Off"
        LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        LabelX2.BackColor = System.Drawing.Color.SteelBlue
        LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX2.ForeColor = System.Drawing.Color.White
        LabelX2.Location = New System.Drawing.Point(40, 0)
        LabelX2.Margin = New System.Windows.Forms.Padding(0)
        LabelX2.Name = "LabelX2"
        LabelX2.Size = New System.Drawing.Size(188, 18)
        LabelX2.TabIndex = 3
        LabelX2.Text = "Criteria"
        LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        LabelX3.BackColor = System.Drawing.Color.SteelBlue
        LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        LabelX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX3.ForeColor = System.Drawing.Color.White
        LabelX3.Location = New System.Drawing.Point(228, 0)
        LabelX3.Margin = New System.Windows.Forms.Padding(0)
        LabelX3.Name = "LabelX3"
        LabelX3.Size = New System.Drawing.Size(75, 18)
        LabelX3.TabIndex = 4
        LabelX3.Text = "Num. Op."
        LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        o2.DisplayMember = "Text"
        o2.Dock = System.Windows.Forms.DockStyle.Fill
        o2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        o2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        o2.FormattingEnabled = True
        o2.ItemHeight = 17
        o2.Location = New System.Drawing.Point(230, 46)
        o2.Margin = New System.Windows.Forms.Padding(2)
        o2.Name = "o2"
        o2.Size = New System.Drawing.Size(71, 23)
        o2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        o2.TabIndex = 5
        v1.Border.Class = "TextBoxBorder"
        v1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        v1.ContextMenuStrip = Me.ContextMenuStrip1
        v1.Dock = System.Windows.Forms.DockStyle.Fill
        v1.Location = New System.Drawing.Point(490, 20)
        v1.Margin = New System.Windows.Forms.Padding(2)
        v1.Name = "v1"
        v1.PreventEnterBeep = True
        v1.Size = New System.Drawing.Size(116, 22)
        v1.TabIndex = 6
        v1.WatermarkText = "Add Value"
        c7.DisplayMember = "Text"
        c7.Dock = System.Windows.Forms.DockStyle.Fill
        c7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c7.FormattingEnabled = True
        c7.ItemHeight = 17
        c7.Location = New System.Drawing.Point(42, 176)
        c7.Margin = New System.Windows.Forms.Padding(2)
        c7.Name = "c7"
        c7.Size = New System.Drawing.Size(184, 23)
        c7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c7.TabIndex = 19
        c9.DisplayMember = "Text"
        c9.Dock = System.Windows.Forms.DockStyle.Fill
        c9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        c9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c9.FormattingEnabled = True
        c9.ItemHeight = 17
        c9.Location = New System.Drawing.Point(42, 228)
        c9.Margin = New System.Windows.Forms.Padding(2)
        c9.Name = "c9"
        c9.Size = New System.Drawing.Size(184, 23)
        c9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        c9.TabIndex = 19
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel11, 6)
        Me.Panel11.Controls.Add(Me.TableLayoutPanel28)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 278)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(608, 26)
        Me.Panel11.TabIndex = 20
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.notes, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX31, 0, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(608, 26)
        Me.TableLayoutPanel28.TabIndex = 694
        '
        'notes
        '
        Me.notes.Border.Class = "TextBoxBorder"
        Me.notes.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.notes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.notes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notes.Location = New System.Drawing.Point(112, 2)
        Me.notes.Margin = New System.Windows.Forms.Padding(2)
        Me.notes.Name = "notes"
        Me.notes.PreventEnterBeep = True
        Me.notes.Size = New System.Drawing.Size(494, 22)
        Me.notes.TabIndex = 1
        Me.notes.WatermarkText = "Add Notes"
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX31.Location = New System.Drawing.Point(3, 3)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(104, 20)
        Me.LabelX31.TabIndex = 0
        Me.LabelX31.Text = "Notes/Free Text - "
        Me.LabelX31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.White
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(443, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(214, 32)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = ChrW(&HF04B)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 15.0!
        Me.ButtonX1.TabIndex = 11
        Me.ButtonX1.Text = "Run Query Using Settings Below"
        '
        'resultsgrid
        '
        Me.resultsgrid.AllowUserToAddRows = False
        Me.resultsgrid.AllowUserToDeleteRows = False
        Me.resultsgrid.BackgroundColor = System.Drawing.Color.White
        Me.resultsgrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.resultsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.resultsgrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.resultsgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultsgrid.EnableHeadersVisualStyles = False
        Me.resultsgrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.resultsgrid.Location = New System.Drawing.Point(0, 0)
        Me.resultsgrid.MultiSelect = False
        Me.resultsgrid.Name = "resultsgrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.resultsgrid.RowHeadersVisible = False
        Me.resultsgrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultsgrid.RowTemplate.Height = 20
        Me.resultsgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resultsgrid.Size = New System.Drawing.Size(992, 269)
        Me.resultsgrid.TabIndex = 3
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(110, 230)
        Me.ListBox1.TabIndex = 6
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.BackColor = System.Drawing.Color.White
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(113, 43)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = ChrW(&HF060)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 14.0!
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.Text = "Update Selected Query"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx18, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx19, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx24, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PanelEx25, 1, 2)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(120, 308)
        Me.TableLayoutPanel12.TabIndex = 630
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 26)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(116, 280)
        Me.Panel4.TabIndex = 0
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ProgressBar1, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.ListBox1, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX9, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 4
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(116, 280)
        Me.TableLayoutPanel11.TabIndex = 7
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.ProgressBar1.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBar1.ChunkColor = System.Drawing.Color.Green
        Me.ProgressBar1.ChunkColor2 = System.Drawing.Color.Green
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar1.Location = New System.Drawing.Point(1, 276)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(114, 3)
        Me.ProgressBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBar1.TabIndex = 52
        Me.ProgressBar1.Value = 50
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.BackColor = System.Drawing.Color.White
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(3, 239)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(110, 37)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.Symbol = ChrW(&HF04B)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX9.SymbolSize = 15.0!
        Me.ButtonX9.TabIndex = 10
        Me.ButtonX9.Text = "Run Selected Group Queries"
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel12.SetColumnSpan(Me.PanelEx18, 3)
        Me.PanelEx18.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(118, 25)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 0
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.LabelX32, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(118, 25)
        Me.TableLayoutPanel13.TabIndex = 137
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(0, 0)
        Me.LabelX32.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.PaddingLeft = 5
        Me.LabelX32.Size = New System.Drawing.Size(118, 25)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "Groups"
        Me.LabelX32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(1, 26)
        Me.PanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(1, 280)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 1
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(118, 26)
        Me.PanelEx24.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(1, 280)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx24.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 2
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(2, 306)
        Me.PanelEx25.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(116, 1)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx25.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 3
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.ButtonX4)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(4, 191)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx5.Size = New System.Drawing.Size(115, 45)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 651
        Me.PanelEx5.Text = "PanelEx5"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3

    End Sub

End Class
