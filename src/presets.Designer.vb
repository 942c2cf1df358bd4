<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class presets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(presets))
        Me.TableLayoutPanel44 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.displaypresets = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx82 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel47 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel46 = New System.Windows.Forms.TableLayoutPanel()
        Me.marketdrop = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.trialdrop = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.count = New DevComponents.DotNetBar.LabelX()
        Me.discarded = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx83 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx84 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx85 = New DevComponents.DotNetBar.PanelEx()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel44.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.displaypresets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx82.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 3
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.Panel32, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx82, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx83, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx84, 2, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx85, 1, 2)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 3
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(978, 585)
        Me.TableLayoutPanel44.TabIndex = 545
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Controls.Add(Me.displaypresets)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(1, 28)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(976, 556)
        Me.Panel32.TabIndex = 0
        '
        'displaypresets
        '
        Me.displaypresets.AllowUserToAddRows = False
        Me.displaypresets.AllowUserToDeleteRows = False
        Me.displaypresets.AllowUserToResizeColumns = False
        Me.displaypresets.AllowUserToResizeRows = False
        Me.displaypresets.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.displaypresets.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.displaypresets.BackgroundColor = System.Drawing.Color.White
        Me.displaypresets.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaypresets.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.displaypresets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.displaypresets.DefaultCellStyle = DataGridViewCellStyle2
        Me.displaypresets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.displaypresets.EnableHeadersVisualStyles = False
        Me.displaypresets.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.displaypresets.Location = New System.Drawing.Point(0, 0)
        Me.displaypresets.Margin = New System.Windows.Forms.Padding(0)
        Me.displaypresets.MultiSelect = False
        Me.displaypresets.Name = "displaypresets"
        Me.displaypresets.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaypresets.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.displaypresets.RowHeadersVisible = False
        Me.displaypresets.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaypresets.Size = New System.Drawing.Size(976, 556)
        Me.displaypresets.TabIndex = 0
        '
        'PanelEx82
        '
        Me.PanelEx82.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx82.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel44.SetColumnSpan(Me.PanelEx82, 3)
        Me.PanelEx82.Controls.Add(Me.TableLayoutPanel47)
        Me.PanelEx82.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx82.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx82.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx82.Name = "PanelEx82"
        Me.PanelEx82.Size = New System.Drawing.Size(978, 28)
        Me.PanelEx82.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx82.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx82.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx82.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx82.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx82.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx82.Style.GradientAngle = 90
        Me.PanelEx82.TabIndex = 0
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.ColumnCount = 1
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.TableLayoutPanel46, 0, 0)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 1
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(978, 28)
        Me.TableLayoutPanel47.TabIndex = 137
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 9
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.marketdrop, 4, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.LabelX61, 5, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.trialdrop, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ButtonX5, 8, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.LabelX1, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.LabelX2, 3, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.count, 6, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.discarded, 7, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(978, 28)
        Me.TableLayoutPanel46.TabIndex = 548
        '
        'marketdrop
        '
        Me.marketdrop.DisplayMember = "Text"
        Me.marketdrop.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.marketdrop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.marketdrop.FormattingEnabled = True
        Me.marketdrop.ItemHeight = 17
        Me.marketdrop.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem4, Me.ComboItem5})
        Me.marketdrop.Location = New System.Drawing.Point(283, 3)
        Me.marketdrop.Name = "marketdrop"
        Me.marketdrop.Size = New System.Drawing.Size(94, 23)
        Me.marketdrop.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.marketdrop.TabIndex = 542
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "ALL"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "WIN"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "PLACE"
        '
        'LabelX61
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX61.ForeColor = System.Drawing.Color.White
        Me.LabelX61.Location = New System.Drawing.Point(383, 3)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.PaddingLeft = 5
        Me.LabelX61.Size = New System.Drawing.Size(212, 22)
        Me.LabelX61.TabIndex = 0
        Me.LabelX61.Text = "Available Presets ="
        Me.LabelX61.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'trialdrop
        '
        Me.trialdrop.DisplayMember = "Text"
        Me.trialdrop.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.trialdrop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trialdrop.FormattingEnabled = True
        Me.trialdrop.ItemHeight = 17
        Me.trialdrop.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.trialdrop.Location = New System.Drawing.Point(83, 3)
        Me.trialdrop.Name = "trialdrop"
        Me.trialdrop.Size = New System.Drawing.Size(94, 23)
        Me.trialdrop.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.trialdrop.TabIndex = 541
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "NO"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "YES"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "ALL"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Location = New System.Drawing.Point(940, 2)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(36, 24)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX5.Symbol = "57384"
        Me.ButtonX5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX5.SymbolSize = 16.0!
        Me.ButtonX5.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(3, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(74, 22)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "On Trial"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.White
        Me.LabelX2.Location = New System.Drawing.Point(203, 3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(74, 22)
        Me.LabelX2.TabIndex = 543
        Me.LabelX2.Text = "Market"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'count
        '
        Me.count.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.count.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.count.ForeColor = System.Drawing.Color.White
        Me.count.Location = New System.Drawing.Point(601, 3)
        Me.count.Name = "count"
        Me.count.Size = New System.Drawing.Size(34, 22)
        Me.count.TabIndex = 544
        Me.count.Text = "0"
        '
        'discarded
        '
        Me.discarded.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.discarded.Dock = System.Windows.Forms.DockStyle.Fill
        Me.discarded.Location = New System.Drawing.Point(641, 3)
        Me.discarded.Name = "discarded"
        Me.discarded.Size = New System.Drawing.Size(294, 22)
        Me.discarded.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.discarded.TabIndex = 545
        Me.discarded.Text = "Show Discarded Systems (Research Only)"
        Me.discarded.TextColor = System.Drawing.Color.White
        Me.discarded.Visible = False
        '
        'PanelEx83
        '
        Me.PanelEx83.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx83.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx83.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx83.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx83.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx83.Name = "PanelEx83"
        Me.PanelEx83.Size = New System.Drawing.Size(1, 556)
        Me.PanelEx83.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx83.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx83.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx83.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx83.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx83.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx83.Style.GradientAngle = 90
        Me.PanelEx83.TabIndex = 1
        '
        'PanelEx84
        '
        Me.PanelEx84.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx84.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx84.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx84.Location = New System.Drawing.Point(977, 28)
        Me.PanelEx84.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx84.Name = "PanelEx84"
        Me.PanelEx84.Size = New System.Drawing.Size(1, 556)
        Me.PanelEx84.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx84.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx84.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx84.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx84.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx84.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx84.Style.GradientAngle = 90
        Me.PanelEx84.TabIndex = 2
        '
        'PanelEx85
        '
        Me.PanelEx85.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx85.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx85.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx85.Location = New System.Drawing.Point(1, 584)
        Me.PanelEx85.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx85.Name = "PanelEx85"
        Me.PanelEx85.Size = New System.Drawing.Size(976, 1)
        Me.PanelEx85.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx85.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx85.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx85.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx85.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx85.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx85.Style.GradientAngle = 90
        Me.PanelEx85.TabIndex = 3
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "compfile.png")
        '
        'presets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 591)
        Me.Controls.Add(Me.TableLayoutPanel44)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 630)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 630)
        Me.Name = "presets"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Online Preset Database"
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        CType(Me.displaypresets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx82.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel44 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents displaypresets As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PanelEx82 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel47 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel46 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx83 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx84 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx85 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents trialdrop As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents marketdrop As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents count As DevComponents.DotNetBar.LabelX
    Friend WithEvents discarded As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
