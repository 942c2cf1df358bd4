Partial Class appsettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(517, 150)
        Me.TableLayoutPanel16.TabIndex = 650
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.LabelX38)
        Me.Panel7.Controls.Add(Me.ipbox)
        Me.Panel7.Controls.Add(Me.LabelX39)
        Me.Panel7.Controls.Add(Me.portbox)
        Me.Panel7.Controls.Add(Me.PanelEx13)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 25)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(515, 124)
        Me.Panel7.TabIndex = 0
        '
        'LabelX38
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX38.Location = New System.Drawing.Point(24, 7)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(87, 23)
        Me.LabelX38.TabIndex = 83
        Me.LabelX38.Text = "IP Address"
        Me.LabelX38.Visible = False
        '
        'ipbox
        '
        Me.ipbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ipbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ipbox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipbox.Location = New System.Drawing.Point(116, 7)
        Me.ipbox.Margin = New System.Windows.Forms.Padding(2)
        Me.ipbox.Name = "ipbox"
        Me.ipbox.Size = New System.Drawing.Size(172, 25)
        Me.ipbox.TabIndex = 57
        Me.ipbox.Visible = False
        '
        'LabelX39
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX39.Location = New System.Drawing.Point(12, 53)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(88, 23)
        Me.LabelX39.TabIndex = 84
        Me.LabelX39.Text = "Port Number"
        '
        'portbox
        '
        Me.portbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.portbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.portbox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portbox.Location = New System.Drawing.Point(116, 52)
        Me.portbox.Margin = New System.Windows.Forms.Padding(2)
        Me.portbox.Name = "portbox"
        Me.portbox.Size = New System.Drawing.Size(172, 25)
        Me.portbox.TabIndex = 56
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.ButtonX7)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Location = New System.Drawing.Point(321, 44)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx13.Size = New System.Drawing.Size(180, 41)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 638
        Me.PanelEx13.Text = "PanelEx13"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.White
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(178, 39)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.Symbol = ChrW(&HF137)
        Me.ButtonX7.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX7.SymbolSize = 16.0!
        Me.ButtonX7.TabIndex = 362
        Me.ButtonX7.Text = "Enter Default Settings"
        Me.ButtonX7.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel16.SetColumnSpan(Me.PanelEx28, 3)
        Me.PanelEx28.Controls.Add(Me.TableLayoutPanel17)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(517, 25)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 0
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.LabelX13, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(517, 25)
        Me.TableLayoutPanel17.TabIndex = 137
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(0, 0)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.PaddingLeft = 5
        Me.LabelX13.Size = New System.Drawing.Size(517, 25)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "Advanced Gruss Betting Assistant for <b>BETFAIR</b> Connection Settings"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx29.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(1, 124)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx29.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 1
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(516, 25)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(1, 124)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx30.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 2
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx31.Location = New System.Drawing.Point(1, 149)
        Me.PanelEx31.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Size = New System.Drawing.Size(515, 1)
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx31.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx31.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 3
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(30, 33)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New System.Windows.Forms.Padding(3)
        Me.Label54.Size = New System.Drawing.Size(546, 40)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "Do not edit this unless you know what you are doing or have been advised by suppo" &
    "rt. The Port Number set here must match that as set in Gruss. "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SideNavPanel7
        '
        Me.SideNavPanel7.Controls.Add(Me.Panel2)
        Me.SideNavPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel7.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel7.Name = "SideNavPanel7"
        Me.SideNavPanel7.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel7.TabIndex = 38
        Me.SideNavPanel7.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.TableLayoutPanel23)
        Me.Panel2.Controls.Add(Me.choose)
        Me.Panel2.Controls.Add(Me.PanelEx36)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.ListViewEx1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(599, 476)
        Me.Panel2.TabIndex = 0
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 5
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.choose3, 4, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx37, 2, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.PanelEx58, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.choose2, 4, 0)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(10, 281)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 3
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(574, 94)
        Me.TableLayoutPanel23.TabIndex = 664
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(3)
        Me.Label4.Size = New System.Drawing.Size(250, 32)
        Me.Label4.TabIndex = 651
        Me.Label4.Text = "Edit Back Colour if 'Target' Hit"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'choose3
        '
        Me.choose3.DisplayMember = "Text"
        Me.choose3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.choose3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.choose3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose3.FormattingEnabled = True
        Me.choose3.ItemHeight = 20
        Me.choose3.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12})
        Me.choose3.Location = New System.Drawing.Point(447, 65)
        Me.choose3.Name = "choose3"
        Me.choose3.Size = New System.Drawing.Size(124, 26)
        Me.choose3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.choose3.TabIndex = 662
        Me.choose3.Text = "Default"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Default"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Red"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Dark Red"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Indian Red"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 62)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(3)
        Me.Label5.Size = New System.Drawing.Size(250, 32)
        Me.Label5.TabIndex = 663
        Me.Label5.Text = "Edit Back Colour if 'Stop Loss' Hit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEx37
        '
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx37.Controls.Add(Me.TableLayoutPanel22)
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx37.Location = New System.Drawing.Point(277, 62)
        Me.PanelEx37.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Size = New System.Drawing.Size(140, 32)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx37.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx37.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 661
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel22.ColumnCount = 2
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.LabelX21, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.stoptext, 1, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(140, 32)
        Me.TableLayoutPanel22.TabIndex = 9
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(0, 0)
        Me.LabelX21.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.PaddingLeft = 2
        Me.LabelX21.Size = New System.Drawing.Size(46, 32)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "Status :"
        '
        'stoptext
        '
        Me.stoptext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.stoptext.BackgroundStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopLeft
        Me.stoptext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.stoptext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stoptext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stoptext.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.stoptext.ImageTextSpacing = 0
        Me.stoptext.Location = New System.Drawing.Point(46, 1)
        Me.stoptext.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.stoptext.Name = "stoptext"
        Me.stoptext.PaddingLeft = 2
        Me.stoptext.Size = New System.Drawing.Size(93, 30)
        Me.stoptext.TabIndex = 1
        Me.stoptext.Text = "STOP LOSS"
        '
        'PanelEx58
        '
        Me.PanelEx58.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx58.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx58.Controls.Add(Me.TableLayoutPanel18)
        Me.PanelEx58.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx58.Location = New System.Drawing.Point(277, 0)
        Me.PanelEx58.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx58.Name = "PanelEx58"
        Me.PanelEx58.Size = New System.Drawing.Size(140, 32)
        Me.PanelEx58.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx58.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx58.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx58.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx58.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx58.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx58.Style.GradientAngle = 90
        Me.PanelEx58.TabIndex = 649
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.LabelX20, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.targettext, 1, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(140, 32)
        Me.TableLayoutPanel18.TabIndex = 9
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(0, 0)
        Me.LabelX20.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.PaddingLeft = 2
        Me.LabelX20.Size = New System.Drawing.Size(46, 32)
        Me.LabelX20.TabIndex = 0
        Me.LabelX20.Text = "Status :"
        '
        'targettext
        '
        Me.targettext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.targettext.BackgroundStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopLeft
        Me.targettext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.targettext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.targettext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.targettext.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.targettext.ImageTextSpacing = 0
        Me.targettext.Location = New System.Drawing.Point(46, 1)
        Me.targettext.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.targettext.Name = "targettext"
        Me.targettext.PaddingLeft = 2
        Me.targettext.Size = New System.Drawing.Size(93, 30)
        Me.targettext.TabIndex = 1
        Me.targettext.Text = "TARGET HIT"
        '
        'choose2
        '
        Me.choose2.DisplayMember = "Text"
        Me.choose2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.choose2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.choose2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose2.FormattingEnabled = True
        Me.choose2.ItemHeight = 20
        Me.choose2.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8})
        Me.choose2.Location = New System.Drawing.Point(447, 3)
        Me.choose2.Name = "choose2"
        Me.choose2.Size = New System.Drawing.Size(124, 26)
        Me.choose2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.choose2.TabIndex = 650
        Me.choose2.Text = "Default"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Default"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Dark Green"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Lime Green"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Pale Green"
        '
        'choose
        '
        Me.choose.DisplayMember = "Text"
        Me.choose.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.choose.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose.FormattingEnabled = True
        Me.choose.ItemHeight = 20
        Me.choose.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4})
        Me.choose.Location = New System.Drawing.Point(457, 217)
        Me.choose.Name = "choose"
        Me.choose.Size = New System.Drawing.Size(127, 26)
        Me.choose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.choose.TabIndex = 642
        Me.choose.Text = "Default"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Default"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Maroon"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Orange Red"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Dark Green"
        '
        'PanelEx36
        '
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx36.Controls.Add(Me.PanelEx77)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Location = New System.Drawing.Point(223, 216)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelEx36.Size = New System.Drawing.Size(227, 28)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx36.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx36.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 82
        '
        'PanelEx77
        '
        Me.PanelEx77.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx77.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx77.Controls.Add(Me.TableLayoutPanel39)
        Me.PanelEx77.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx77.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx77.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx77.Name = "PanelEx77"
        Me.PanelEx77.Size = New System.Drawing.Size(227, 27)
        Me.PanelEx77.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx77.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx77.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx77.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx77.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx77.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx77.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx77.Style.GradientAngle = 90
        Me.PanelEx77.TabIndex = 81
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel39.ColumnCount = 2
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.pending, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.LabelX19, 0, 0)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 1
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(227, 27)
        Me.TableLayoutPanel39.TabIndex = 11
        '
        'pending
        '
        Me.pending.BackColor = System.Drawing.Color.Transparent
        Me.pending.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pending.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pending.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pending.Location = New System.Drawing.Point(90, 0)
        Me.pending.Margin = New System.Windows.Forms.Padding(0)
        Me.pending.Name = "pending"
        Me.pending.PaddingLeft = 3
        Me.pending.Size = New System.Drawing.Size(137, 27)
        Me.pending.TabIndex = 13
        Me.pending.Text = "Pending Result"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(0, 0)
        Me.LabelX19.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(90, 27)
        Me.LabelX19.TabIndex = 11
        Me.LabelX19.Text = "Next Stake:"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 209)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(3)
        Me.Label3.Size = New System.Drawing.Size(195, 40)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Edit Fore Colour for the Text 'Pending' on the main screen. "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListViewEx1
        '
        Me.ListViewEx1.Activation = System.Windows.Forms.ItemActivation.OneClick
        '
        '
        '
        Me.ListViewEx1.Border.Class = "ListViewBorder"
        Me.ListViewEx1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListViewEx1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListViewEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ListViewEx1.GridLines = True
        Me.ListViewEx1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx1.HideSelection = False
        Me.ListViewEx1.Location = New System.Drawing.Point(223, 26)
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Size = New System.Drawing.Size(362, 140)
        Me.ListViewEx1.TabIndex = 76
        Me.ListViewEx1.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Image"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.Size = New System.Drawing.Size(210, 92)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "When a potential selection is matched in the current displayed market the graphic" &
    " highlighted below is shown."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SideNavPanel1
        '
        Me.SideNavPanel1.Controls.Add(Me.Panel3)
        Me.SideNavPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel1.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel1.Name = "SideNavPanel1"
        Me.SideNavPanel1.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel1.TabIndex = 42
        Me.SideNavPanel1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.GroupPanel2)
        Me.Panel3.Controls.Add(Me.GroupPanel1)
        Me.Panel3.Controls.Add(Me.LabelX42)
        Me.Panel3.Controls.Add(Me.Line1)
        Me.Panel3.Controls.Add(Me.useupdateglobalstoplossc)
        Me.Panel3.Controls.Add(Me.useupdateglobaltargetc)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel37)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel3.Controls.Add(Me.LabelX7)
        Me.Panel3.Controls.Add(Me.PanelEx14)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel19)
        Me.Panel3.Controls.Add(Me.LabelX6)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(599, 476)
        Me.Panel3.TabIndex = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.PanelEx63)
        Me.GroupPanel2.Controls.Add(Me.PanelEx64)
        Me.GroupPanel2.Controls.Add(Me.PanelEx17)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(390, 354)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(200, 115)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 697
        Me.GroupPanel2.Text = "Global Stop Loss"
        '
        'PanelEx63
        '
        Me.PanelEx63.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx63.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx63.Controls.Add(Me.totalvloss)
        Me.PanelEx63.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx63.Location = New System.Drawing.Point(35, 39)
        Me.PanelEx63.Name = "PanelEx63"
        Me.PanelEx63.Size = New System.Drawing.Size(120, 25)
        Me.PanelEx63.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx63.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx63.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx63.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx63.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx63.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx63.Style.GradientAngle = 90
        Me.PanelEx63.TabIndex = 695
        '
        'totalvloss
        '
        Me.totalvloss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totalvloss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totalvloss.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalvloss.Location = New System.Drawing.Point(0, 0)
        Me.totalvloss.Margin = New System.Windows.Forms.Padding(0)
        Me.totalvloss.Name = "totalvloss"
        Me.totalvloss.Size = New System.Drawing.Size(120, 25)
        Me.totalvloss.TabIndex = 414
        Me.totalvloss.Text = "0"
        Me.totalvloss.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx64
        '
        Me.PanelEx64.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx64.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx64.Controls.Add(Me.TableLayoutPanel38)
        Me.PanelEx64.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx64.Location = New System.Drawing.Point(8, 3)
        Me.PanelEx64.Name = "PanelEx64"
        Me.PanelEx64.Size = New System.Drawing.Size(182, 33)
        Me.PanelEx64.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx64.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx64.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx64.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx64.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx64.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx64.Style.GradientAngle = 90
        Me.PanelEx64.TabIndex = 694
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 2
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.totalpervloss, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.LabelX45, 0, 0)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(182, 33)
        Me.TableLayoutPanel38.TabIndex = 0
        '
        'totalpervloss
        '
        '
        '
        '
        Me.totalpervloss.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.totalpervloss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totalpervloss.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.totalpervloss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totalpervloss.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalpervloss.Increment = 0.05R
        Me.totalpervloss.Location = New System.Drawing.Point(103, 3)
        Me.totalpervloss.MaxValue = 1000.0R
        Me.totalpervloss.MinValue = 0.05R
        Me.totalpervloss.Name = "totalpervloss"
        Me.totalpervloss.ShowUpDown = True
        Me.totalpervloss.Size = New System.Drawing.Size(76, 26)
        Me.totalpervloss.TabIndex = 405
        Me.totalpervloss.Value = 0.5R
        '
        'LabelX45
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(0, 0)
        Me.LabelX45.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(100, 33)
        Me.LabelX45.TabIndex = 413
        Me.LabelX45.Text = "% of Total "
        Me.LabelX45.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.ButtonX5)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Location = New System.Drawing.Point(2, 67)
        Me.PanelEx17.Margin = New System.Windows.Forms.Padding(5, 3, 3, 3)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx17.Size = New System.Drawing.Size(187, 25)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 649
        Me.PanelEx17.Text = "PanelEx17"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.BackColor = System.Drawing.Color.White
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(185, 23)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.Symbol = ChrW(&HF112)
        Me.ButtonX5.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX5.SymbolSize = 16.0!
        Me.ButtonX5.TabIndex = 362
        Me.ButtonX5.Text = "Use as Global Stop Loss"
        Me.ButtonX5.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.PanelEx16)
        Me.GroupPanel1.Controls.Add(Me.PanelEx26)
        Me.GroupPanel1.Controls.Add(Me.PanelEx15)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(393, 232)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(196, 115)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
    End Sub

End Class
