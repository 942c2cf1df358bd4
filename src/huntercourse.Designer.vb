Partial Class huntercourse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(huntercourse))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.combo = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.comm = New DevComponents.Editors.DoubleInput()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.maxprofitv = New DevComponents.Editors.IntegerInput()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.maxstrikev = New DevComponents.Editors.DoubleInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.minstrikev = New DevComponents.Editors.DoubleInput()
        Me.minbetsv = New DevComponents.Editors.IntegerInput()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.minprofitv = New DevComponents.Editors.IntegerInput()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.nobets = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.info = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.export = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.resultsgrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.comm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.maxprofitv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxstrikev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.minstrikev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minbetsv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minprofitv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.info.SuspendLayout()
        Me.export.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.resultsgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx15, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx17, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx18, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.PanelEx1, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel7, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Panel2, 1, 2)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel14.RowCount = 5
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(864, 661)
        Me.TableLayoutPanel14.TabIndex = 673
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel14.SetColumnSpan(Me.PanelEx15, 3)
        Me.PanelEx15.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx15.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(862, 30)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 0
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 3
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 320.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 290.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.TableLayoutPanel11, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.TableLayoutPanel9, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelX6, 1, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(862, 30)
        Me.TableLayoutPanel19.TabIndex = 137
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 6
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX18, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonX15, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.combo, 5, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(320, 30)
        Me.TableLayoutPanel11.TabIndex = 5
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX18.Image = CType(resources.GetObject("ButtonX18.Image"), System.Drawing.Image)
        Me.ButtonX18.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX18.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(31, 28)
        Me.ButtonX18.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX18.SymbolSize = 20.0!
        Me.ButtonX18.TabIndex = 535
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX15.Image = CType(resources.GetObject("ButtonX15.Image"), System.Drawing.Image)
        Me.ButtonX15.ImageFixedSize = New System.Drawing.Size(22, 22)
        Me.ButtonX15.Location = New System.Drawing.Point(37, 1)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(30, 28)
        Me.ButtonX15.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX15.SymbolSize = 20.0!
        Me.ButtonX15.TabIndex = 535
        '
        'combo
        '
        Me.combo.DisplayMember = "Text"
        Me.combo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.combo.FormattingEnabled = True
        Me.combo.ItemHeight = 17
        Me.combo.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26})
        Me.combo.Location = New System.Drawing.Point(106, 3)
        Me.combo.Name = "combo"
        Me.combo.Size = New System.Drawing.Size(211, 23)
        Me.combo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.combo.TabIndex = 536
        Me.combo.Text = "Course"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Course"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Jockey"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Trainer"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "RaceRunners"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "RaceLength"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Age"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "RaceClass"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "FavRank"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Odds"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Odds (Low)"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "RPR Range"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "OR Range"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "TS Range"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "MR Range"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "MR2 Range"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "L6 SUM Pos. Score Rank"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "L6 AVE Pos. Score Rank"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Pred Rank"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Prov Odds Rank"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "RaceType"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "RPR Rank"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "OR Rank"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "TS Rank"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "MR Rank"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "MR2 Rank"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "Tips"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.LabelX16, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.comm, 1, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(574, 2)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(286, 26)
        Me.TableLayoutPanel9.TabIndex = 57
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(1, 1)
        Me.LabelX16.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(214, 24)
        Me.LabelX16.TabIndex = 22
        Me.LabelX16.Text = "Commission % :"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        Me.LabelX16.WordWrap = True
        '
        'comm
        '
        '
        '
        '
        Me.comm.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.comm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comm.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.comm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comm.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comm.Increment = 0.1R
        Me.comm.Location = New System.Drawing.Point(217, 1)
        Me.comm.Margin = New System.Windows.Forms.Padding(1)
        Me.comm.MaxValue = 15.0R
        Me.comm.MinValue = 0.0R
        Me.comm.Name = "comm"
        Me.comm.ShowUpDown = True
        Me.comm.Size = New System.Drawing.Size(68, 25)
        Me.comm.TabIndex = 21
        Me.comm.Value = 2.0R
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(320, 0)
        Me.LabelX6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(252, 30)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "Additional Breakdown"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(862, 61)
        Me.PanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(1, 558)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 2
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(2, 659)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(860, 1)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx18.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 3
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(2, 31)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(860, 30)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 5
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 16
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.99851!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.maxprofitv, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX3, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.maxstrikev, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 15, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX9, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.minstrikev, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.minbetsv, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX11, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX10, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.minprofitv, 7, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(830, 30)
        Me.TableLayoutPanel1.TabIndex = 37
        '
        'maxprofitv
        '
        '
        '
        '
        Me.maxprofitv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxprofitv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxprofitv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxprofitv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxprofitv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxprofitv.Location = New System.Drawing.Point(505, 3)
        Me.maxprofitv.MaxValue = 100000
        Me.maxprofitv.MinValue = -1000000
        Me.maxprofitv.Name = "maxprofitv"
        Me.maxprofitv.ShowUpDown = True
        Me.maxprofitv.Size = New System.Drawing.Size(84, 25)
        Me.maxprofitv.TabIndex = 731
        Me.maxprofitv.Value = 100000
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(437, 0)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(65, 30)
        Me.LabelX3.TabIndex = 729
        Me.LabelX3.Text = "Max Profit :"
        '
        'maxstrikev
        '
        '
        '
        '
        Me.maxstrikev.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxstrikev.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxstrikev.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxstrikev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxstrikev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxstrikev.Increment = 1.0R
        Me.maxstrikev.Location = New System.Drawing.Point(215, 3)
        Me.maxstrikev.MaxValue = 100.0R
        Me.maxstrikev.MinValue = 0.0R
        Me.maxstrikev.Name = "maxstrikev"
        Me.maxstrikev.ShowUpDown = True
        Me.maxstrikev.Size = New System.Drawing.Size(74, 25)
        Me.maxstrikev.TabIndex = 729
        Me.maxstrikev.Value = 100.0R
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(142, 0)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(70, 30)
        Me.LabelX2.TabIndex = 729
        Me.LabelX2.Text = "Max S.R % :"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.ButtonX1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(760, 3)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx2.Size = New System.Drawing.Size(69, 24)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 729
        Me.PanelEx2.Text = "PanelEx2"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.White
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(67, 22)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = "57384"
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX1.SymbolSize = 13.0!
        Me.ButtonX1.TabIndex = 362
        Me.ButtonX1.Text = "Refresh"
        Me.ButtonX1.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(0, 0)
        Me.LabelX9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(65, 30)
        Me.LabelX9.TabIndex = 20
        Me.LabelX9.Text = "Min S.R % :"
        '
        'minstrikev
        '
        '
        '
        '
        Me.minstrikev.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minstrikev.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minstrikev.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minstrikev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minstrikev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minstrikev.Increment = 1.0R
        Me.minstrikev.Location = New System.Drawing.Point(68, 3)
        Me.minstrikev.MaxValue = 100.0R
        Me.minstrikev.MinValue = 0.0R
        Me.minstrikev.Name = "minstrikev"
        Me.minstrikev.ShowUpDown = True
        Me.minstrikev.Size = New System.Drawing.Size(74, 25)
        Me.minstrikev.TabIndex = 21
        '
        'minbetsv
        '
        '
        '
        '
        Me.minbetsv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minbetsv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minbetsv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minbetsv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minbetsv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minbetsv.Location = New System.Drawing.Point(683, 3)
        Me.minbetsv.MaxValue = 1000000
        Me.minbetsv.MinValue = 0
        Me.minbetsv.Name = "minbetsv"
        Me.minbetsv.ShowUpDown = True
        Me.minbetsv.Size = New System.Drawing.Size(74, 25)
        Me.minbetsv.TabIndex = 28
        Me.minbetsv.Value = 999
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(590, 0)
        Me.LabelX11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(90, 30)
        Me.LabelX11.TabIndex = 27
        Me.LabelX11.Text = "Min No. of Bets :"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(290, 0)
        Me.LabelX10.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(60, 30)
        Me.LabelX10.TabIndex = 25
        Me.LabelX10.Text = "Min Profit :"
        '
        'minprofitv
        '
        '
        '
        '
        Me.minprofitv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minprofitv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minprofitv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minprofitv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minprofitv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minprofitv.Location = New System.Drawing.Point(353, 3)
        Me.minprofitv.MaxValue = 100000
        Me.minprofitv.MinValue = -100000
        Me.minprofitv.Name = "minprofitv"
        Me.minprofitv.ShowUpDown = True
        Me.minprofitv.Size = New System.Drawing.Size(84, 25)
        Me.minprofitv.TabIndex = 730
        Me.minprofitv.Value = -100000
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 680.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.LabelX1, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.nobets, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel1, 2, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(2, 619)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(860, 40)
        Me.TableLayoutPanel7.TabIndex = 735
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(3, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(94, 34)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "No. Of Rows  :"
        '
        'nobets
        '
        Me.nobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nobets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nobets.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nobets.Location = New System.Drawing.Point(103, 3)
        Me.nobets.Name = "nobets"
        Me.nobets.Size = New System.Drawing.Size(74, 34)
        Me.nobets.TabIndex = 3
        Me.nobets.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.info)
        Me.Panel1.Controls.Add(Me.export)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(180, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 40)
        Me.Panel1.TabIndex = 4
        '
        'info
        '
        Me.info.CanvasColor = System.Drawing.SystemColors.Control
        Me.info.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.info.Controls.Add(Me.LabelX4)
        Me.info.DisabledBackColor = System.Drawing.Color.Empty
        Me.info.Location = New System.Drawing.Point(360, 4)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(317, 34)
        Me.info.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.info.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.info.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.info.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.info.Style.GradientAngle = 90
        Me.info.TabIndex = 729
        Me.info.Visible = False
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(0, 0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(317, 34)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "RaceType Filters Overlap. Bets will very often appear in more than 1 RaceType"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX4.WordWrap = True
        '
        'export
        '
        Me.export.CanvasColor = System.Drawing.SystemColors.Control
        Me.export.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.export.Controls.Add(Me.ButtonX11)
        Me.export.DisabledBackColor = System.Drawing.Color.Empty
        Me.export.Location = New System.Drawing.Point(112, 3)
        Me.export.Name = "export"
        Me.export.Padding = New System.Windows.Forms.Padding(1)
        Me.export.Size = New System.Drawing.Size(242, 34)
        Me.export.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.export.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.export.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.export.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.export.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.export.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.export.Style.GradientAngle = 90
        Me.export.TabIndex = 725
        Me.export.Text = "PanelEx25"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.BackColor = System.Drawing.Color.White
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(240, 32)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.Symbol = "57677"
        Me.ButtonX11.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX11.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX11.SymbolSize = 13.0!
        Me.ButtonX11.TabIndex = 362
        Me.ButtonX11.Text = "Copy Results to Clipboard as a LIST"
        Me.ButtonX11.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.resultsgrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 61)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(860, 558)
        Me.Panel2.TabIndex = 736
        '
        'resultsgrid
        '
        Me.resultsgrid.AllowUserToAddRows = False
        Me.resultsgrid.AllowUserToDeleteRows = False
        Me.resultsgrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.resultsgrid.BackgroundColor = System.Drawing.Color.White
        Me.resultsgrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.resultsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.resultsgrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.resultsgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultsgrid.EnableHeadersVisualStyles = False
        Me.resultsgrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.resultsgrid.Location = New System.Drawing.Point(0, 0)
        Me.resultsgrid.Margin = New System.Windows.Forms.Padding(0)
        Me.resultsgrid.MultiSelect = False
        Me.resultsgrid.Name = "resultsgrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.resultsgrid.RowHeadersVisible = False
        Me.resultsgrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultsgrid.RowTemplate.Height = 20
        Me.resultsgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resultsgrid.Size = New System.Drawing.Size(860, 558)
        Me.resultsgrid.TabIndex = 4
        '
        'huntercourse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(864, 661)
        Me.Controls.Add(Me.TableLayoutPanel14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(880, 700)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(880, 700)
        Me.Name = "huntercourse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Additional Breakdown"
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.comm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.maxprofitv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxstrikev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.minstrikev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minbetsv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minprofitv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.info.ResumeLayout(False)
        Me.export.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.resultsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
