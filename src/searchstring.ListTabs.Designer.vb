<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class searchstring
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SuperTabControl3 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel43 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel47 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.incracemeet = New System.Windows.Forms.CheckedListBox()
        Me.PanelEx55 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel48 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel49 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX29 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX28 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx56 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx57 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx58 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabItem9 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel15 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel85 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel89 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.incjockey = New System.Windows.Forms.CheckedListBox()
        Me.PanelEx103 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel90 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel91 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX53 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX52 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx104 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx105 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx106 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabItem15 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel14 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel78 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel82 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.inctrainers = New System.Windows.Forms.CheckedListBox()
        Me.PanelEx95 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel83 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel84 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX49 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX48 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx96 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx97 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx98 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabItem14 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.incground = New System.Windows.Forms.CheckedListBox()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.inctype = New System.Windows.Forms.CheckedListBox()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.backtowhatwasbefore = New DevComponents.DotNetBar.SuperTabItem()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SuperTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl3.SuspendLayout()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.PanelEx55.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        Me.PanelEx56.SuspendLayout()
        Me.PanelEx57.SuspendLayout()
        Me.PanelEx58.SuspendLayout()
        Me.SuperTabControlPanel15.SuspendLayout()
        Me.TableLayoutPanel85.SuspendLayout()
        Me.TableLayoutPanel89.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.PanelEx103.SuspendLayout()
        Me.TableLayoutPanel90.SuspendLayout()
        Me.TableLayoutPanel91.SuspendLayout()
        Me.PanelEx104.SuspendLayout()
        Me.PanelEx105.SuspendLayout()
        Me.PanelEx106.SuspendLayout()
        Me.SuperTabControlPanel14.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.TableLayoutPanel78.SuspendLayout()
        Me.TableLayoutPanel82.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.PanelEx95.SuspendLayout()
        Me.TableLayoutPanel83.SuspendLayout()
        Me.TableLayoutPanel84.SuspendLayout()
        Me.PanelEx96.SuspendLayout()
        Me.PanelEx97.SuspendLayout()
        Me.PanelEx98.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SuperTabControl3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx14, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxX1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxX2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonX1, 2, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 561)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'SuperTabControl3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SuperTabControl3, 3)
        Me.SuperTabControl3.ControlBox.Visible = False
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel15)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel14)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl3.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl3.Location = New System.Drawing.Point(8, 8)
        Me.SuperTabControl3.Name = "SuperTabControl3"
        Me.SuperTabControl3.SelectedTabIndex = 0
        Me.SuperTabControl3.Size = New System.Drawing.Size(684, 365)
        Me.SuperTabControl3.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl3.TabIndex = 0
        Me.SuperTabControl3.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem9, Me.SuperTabItem15, Me.SuperTabItem14, Me.SuperTabItem1, Me.backtowhatwasbefore})
        Me.SuperTabControl3.Text = "SuperTabControl3"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.Panel19)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(684, 337)
        Me.SuperTabControlPanel9.TabIndex = 0
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem9
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TableLayoutPanel43)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(684, 337)
        Me.Panel19.TabIndex = 0
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 1
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.TableLayoutPanel47, 0, 0)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel43.RowCount = 1
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(684, 337)
        Me.TableLayoutPanel43.TabIndex = 0
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.ColumnCount = 3
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.Panel21, 1, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.PanelEx55, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.PanelEx56, 0, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.PanelEx57, 2, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.PanelEx58, 1, 2)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel47.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 3
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(664, 317)
        Me.TableLayoutPanel47.TabIndex = 0
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Controls.Add(Me.incracemeet)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(1, 30)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(662, 286)
        Me.Panel21.TabIndex = 0
        '
        'incracemeet
        '
        Me.incracemeet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.incracemeet.CheckOnClick = True
        Me.incracemeet.ColumnWidth = 200
        Me.incracemeet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.incracemeet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incracemeet.FormattingEnabled = True
        Me.incracemeet.Location = New System.Drawing.Point(0, 0)
        Me.incracemeet.MultiColumn = True
        Me.incracemeet.Name = "incracemeet"
        Me.incracemeet.Size = New System.Drawing.Size(662, 286)
        Me.incracemeet.TabIndex = 0
        '
        'PanelEx55
        '
        Me.PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel47.SetColumnSpan(Me.PanelEx55, 3)
        Me.PanelEx55.Controls.Add(Me.TableLayoutPanel48)
        Me.PanelEx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx55.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx55.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx55.Name = "PanelEx55"
        Me.PanelEx55.Size = New System.Drawing.Size(664, 30)
        Me.PanelEx55.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx55.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx55.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx55.TabIndex = 1
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.ColumnCount = 1
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.TableLayoutPanel49, 0, 0)
        Me.TableLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel48.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 1
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel48.TabIndex = 0
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.ColumnCount = 3
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.ButtonX29, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.LabelX14, 1, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.ButtonX28, 2, 0)
        Me.TableLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel49.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 1
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel49.TabIndex = 0
        '
        'ButtonX29
        '
        Me.ButtonX29.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX29.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX29.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX29.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX29.Name = "ButtonX29"
        Me.ButtonX29.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX29.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX29.TabIndex = 1
        Me.ButtonX29.Text = "Tick All"
        '
        'ButtonX28
        '
        Me.ButtonX28.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX28.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX28.Location = New System.Drawing.Point(576, 2)
        Me.ButtonX28.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX28.Name = "ButtonX28"
        Me.ButtonX28.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX28.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX28.TabIndex = 2
        Me.ButtonX28.Text = "Untick All"
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.White
        Me.LabelX14.Location = New System.Drawing.Point(90, 0)
        Me.LabelX14.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(484, 30)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "Race Meetings"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx56
        '
        Me.PanelEx56.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx56.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx56.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx56.Name = "PanelEx56"
        Me.PanelEx56.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx56.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx56.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx56.TabIndex = 2
        '
        'PanelEx57
        '
        Me.PanelEx57.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx57.Location = New System.Drawing.Point(663, 30)
        Me.PanelEx57.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx57.Name = "PanelEx57"
        Me.PanelEx57.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx57.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx57.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx57.TabIndex = 3
        '
        'PanelEx58
        '
        Me.PanelEx58.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx58.Location = New System.Drawing.Point(1, 316)
        Me.PanelEx58.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx58.Name = "PanelEx58"
        Me.PanelEx58.Size = New System.Drawing.Size(662, 1)
        Me.PanelEx58.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx58.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx58.TabIndex = 4
        '
        'SuperTabItem9
        '
        Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem9.GlobalItem = False
        Me.SuperTabItem9.Name = "SuperTabItem9"
        Me.SuperTabItem9.Text = "Race Meetings"
        '
        'SuperTabControlPanel15
        '
        Me.SuperTabControlPanel15.Controls.Add(Me.TableLayoutPanel85)
        Me.SuperTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel15.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel15.Name = "SuperTabControlPanel15"
        Me.SuperTabControlPanel15.Size = New System.Drawing.Size(684, 337)
        Me.SuperTabControlPanel15.TabIndex = 0
        Me.SuperTabControlPanel15.TabItem = Me.SuperTabItem15
        '
        'TableLayoutPanel85
        '
        Me.TableLayoutPanel85.ColumnCount = 1
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.Controls.Add(Me.TableLayoutPanel89, 0, 0)
        Me.TableLayoutPanel85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel85.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        Me.TableLayoutPanel85.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel85.RowCount = 1
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.Size = New System.Drawing.Size(684, 337)
        Me.TableLayoutPanel85.TabIndex = 0
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.ColumnCount = 3
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel89.Controls.Add(Me.Panel38, 1, 1)
        Me.TableLayoutPanel89.Controls.Add(Me.PanelEx103, 0, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.PanelEx104, 0, 1)
        Me.TableLayoutPanel89.Controls.Add(Me.PanelEx105, 2, 1)
        Me.TableLayoutPanel89.Controls.Add(Me.PanelEx106, 1, 2)
        Me.TableLayoutPanel89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel89.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel89.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        Me.TableLayoutPanel89.RowCount = 3
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel89.Size = New System.Drawing.Size(664, 317)
        Me.TableLayoutPanel89.TabIndex = 0
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.Controls.Add(Me.incjockey)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(1, 30)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(662, 286)
        Me.Panel38.TabIndex = 0
        '
        'incjockey
        '
        Me.incjockey.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.incjockey.CheckOnClick = True
        Me.incjockey.ColumnWidth = 200
        Me.incjockey.Dock = System.Windows.Forms.DockStyle.Fill
        Me.incjockey.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incjockey.FormattingEnabled = True
        Me.incjockey.Location = New System.Drawing.Point(0, 0)
        Me.incjockey.MultiColumn = True
        Me.incjockey.Name = "incjockey"
        Me.incjockey.Size = New System.Drawing.Size(662, 286)
        Me.incjockey.TabIndex = 0
        '
        'PanelEx103
        '
        Me.PanelEx103.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel89.SetColumnSpan(Me.PanelEx103, 3)
        Me.PanelEx103.Controls.Add(Me.TableLayoutPanel90)
        Me.PanelEx103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx103.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx103.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx103.Name = "PanelEx103"
        Me.PanelEx103.Size = New System.Drawing.Size(664, 30)
        Me.PanelEx103.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx103.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx103.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx103.TabIndex = 1
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.ColumnCount = 1
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.Controls.Add(Me.TableLayoutPanel91, 0, 0)
        Me.TableLayoutPanel90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel90.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel90.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        Me.TableLayoutPanel90.RowCount = 1
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel90.TabIndex = 0
        '
        'TableLayoutPanel91
        '
        Me.TableLayoutPanel91.ColumnCount = 3
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel91.Controls.Add(Me.ButtonX53, 0, 0)
        Me.TableLayoutPanel91.Controls.Add(Me.LabelX26, 1, 0)
        Me.TableLayoutPanel91.Controls.Add(Me.ButtonX52, 2, 0)
        Me.TableLayoutPanel91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel91.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel91.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel91.Name = "TableLayoutPanel91"
        Me.TableLayoutPanel91.RowCount = 1
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel91.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel91.TabIndex = 0
        '
        'ButtonX53
        '
        Me.ButtonX53.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX53.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX53.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX53.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX53.Name = "ButtonX53"
        Me.ButtonX53.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX53.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX53.TabIndex = 1
        Me.ButtonX53.Text = "Tick All"
        '
        'ButtonX52
        '
        Me.ButtonX52.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX52.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX52.Location = New System.Drawing.Point(576, 2)
        Me.ButtonX52.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX52.Name = "ButtonX52"
        Me.ButtonX52.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX52.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX52.TabIndex = 2
        Me.ButtonX52.Text = "Untick All"
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.White
        Me.LabelX26.Location = New System.Drawing.Point(90, 0)
        Me.LabelX26.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(484, 30)
        Me.LabelX26.TabIndex = 0
        Me.LabelX26.Text = "Jockeys"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx104
        '
        Me.PanelEx104.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx104.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx104.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx104.Name = "PanelEx104"
        Me.PanelEx104.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx104.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx104.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx104.TabIndex = 2
        '
        'PanelEx105
        '
        Me.PanelEx105.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx105.Location = New System.Drawing.Point(663, 30)
        Me.PanelEx105.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx105.Name = "PanelEx105"
        Me.PanelEx105.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx105.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx105.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx105.TabIndex = 3
        '
        'PanelEx106
        '
        Me.PanelEx106.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx106.Location = New System.Drawing.Point(1, 316)
        Me.PanelEx106.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx106.Name = "PanelEx106"
        Me.PanelEx106.Size = New System.Drawing.Size(662, 1)
        Me.PanelEx106.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx106.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx106.TabIndex = 4
        '
        'SuperTabItem15
        '
        Me.SuperTabItem15.AttachedControl = Me.SuperTabControlPanel15
        Me.SuperTabItem15.GlobalItem = False
        Me.SuperTabItem15.Name = "SuperTabItem15"
        Me.SuperTabItem15.Text = "Jockeys"
        '
        'SuperTabControlPanel14
        '
        Me.SuperTabControlPanel14.Controls.Add(Me.Panel34)
        Me.SuperTabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel14.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel14.Name = "SuperTabControlPanel14"
        Me.SuperTabControlPanel14.Size = New System.Drawing.Size(684, 337)
        Me.SuperTabControlPanel14.TabIndex = 0
        Me.SuperTabControlPanel14.TabItem = Me.SuperTabItem14
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.TableLayoutPanel78)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(684, 337)
        Me.Panel34.TabIndex = 0
        '
        'TableLayoutPanel78
        '
        Me.TableLayoutPanel78.ColumnCount = 1
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.Controls.Add(Me.TableLayoutPanel82, 0, 0)
        Me.TableLayoutPanel78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel78.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel78.Name = "TableLayoutPanel78"
        Me.TableLayoutPanel78.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel78.RowCount = 1
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.Size = New System.Drawing.Size(684, 337)
        Me.TableLayoutPanel78.TabIndex = 0
        '
        'TableLayoutPanel82
        '
        Me.TableLayoutPanel82.ColumnCount = 3
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.Controls.Add(Me.Panel36, 1, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx95, 0, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx96, 0, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx97, 2, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.PanelEx98, 1, 2)
        Me.TableLayoutPanel82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel82.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel82.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel82.Name = "TableLayoutPanel82"
        Me.TableLayoutPanel82.RowCount = 3
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel82.Size = New System.Drawing.Size(664, 317)
        Me.TableLayoutPanel82.TabIndex = 0
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.Controls.Add(Me.inctrainers)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(1, 30)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(662, 286)
        Me.Panel36.TabIndex = 0
        '
        'inctrainers
        '
        Me.inctrainers.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inctrainers.CheckOnClick = True
        Me.inctrainers.ColumnWidth = 200
        Me.inctrainers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.inctrainers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inctrainers.FormattingEnabled = True
        Me.inctrainers.Location = New System.Drawing.Point(0, 0)
        Me.inctrainers.MultiColumn = True
        Me.inctrainers.Name = "inctrainers"
        Me.inctrainers.Size = New System.Drawing.Size(662, 286)
        Me.inctrainers.TabIndex = 0
        '
        'PanelEx95
        '
        Me.PanelEx95.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel82.SetColumnSpan(Me.PanelEx95, 3)
        Me.PanelEx95.Controls.Add(Me.TableLayoutPanel83)
        Me.PanelEx95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx95.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx95.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx95.Name = "PanelEx95"
        Me.PanelEx95.Size = New System.Drawing.Size(664, 30)
        Me.PanelEx95.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx95.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx95.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx95.TabIndex = 1
        '
        'TableLayoutPanel83
        '
        Me.TableLayoutPanel83.ColumnCount = 1
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Controls.Add(Me.TableLayoutPanel84, 0, 0)
        Me.TableLayoutPanel83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel83.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel83.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel83.Name = "TableLayoutPanel83"
        Me.TableLayoutPanel83.RowCount = 1
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel83.TabIndex = 0
        '
        'TableLayoutPanel84
        '
        Me.TableLayoutPanel84.ColumnCount = 3
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel84.Controls.Add(Me.ButtonX49, 0, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.LabelX24, 1, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.ButtonX48, 2, 0)
        Me.TableLayoutPanel84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel84.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel84.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel84.Name = "TableLayoutPanel84"
        Me.TableLayoutPanel84.RowCount = 1
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel84.TabIndex = 0
        '
        'ButtonX49
        '
        Me.ButtonX49.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX49.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX49.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX49.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX49.Name = "ButtonX49"
        Me.ButtonX49.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX49.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX49.TabIndex = 1
        Me.ButtonX49.Text = "Tick All"
        '
        'ButtonX48
        '
        Me.ButtonX48.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX48.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX48.Location = New System.Drawing.Point(576, 2)
        Me.ButtonX48.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX48.Name = "ButtonX48"
        Me.ButtonX48.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX48.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX48.TabIndex = 2
        Me.ButtonX48.Text = "Untick All"
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.ForeColor = System.Drawing.Color.White
        Me.LabelX24.Location = New System.Drawing.Point(90, 0)
        Me.LabelX24.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(484, 30)
        Me.LabelX24.TabIndex = 0
        Me.LabelX24.Text = "Trainers"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx96
        '
        Me.PanelEx96.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx96.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx96.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx96.Name = "PanelEx96"
        Me.PanelEx96.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx96.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx96.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx96.TabIndex = 2
        '
        'PanelEx97
        '
        Me.PanelEx97.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx97.Location = New System.Drawing.Point(663, 30)
        Me.PanelEx97.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx97.Name = "PanelEx97"
        Me.PanelEx97.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx97.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx97.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx97.TabIndex = 3
        '
        'PanelEx98
        '
        Me.PanelEx98.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx98.Location = New System.Drawing.Point(1, 316)
        Me.PanelEx98.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx98.Name = "PanelEx98"
        Me.PanelEx98.Size = New System.Drawing.Size(662, 1)
        Me.PanelEx98.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx98.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx98.TabIndex = 4
        '
        'SuperTabItem14
        '
        Me.SuperTabItem14.AttachedControl = Me.SuperTabControlPanel14
        Me.SuperTabItem14.GlobalItem = False
        Me.SuperTabItem14.Name = "SuperTabItem14"
        Me.SuperTabItem14.Text = "Trainers"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Panel1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(684, 337)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(684, 337)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(684, 337)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx6, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelEx7, 1, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(664, 317)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.incground)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 30)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(662, 286)
        Me.Panel2.TabIndex = 0
        '
        'incground
        '
        Me.incground.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.incground.CheckOnClick = True
        Me.incground.ColumnWidth = 200
        Me.incground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.incground.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incground.FormattingEnabled = True
        Me.incground.Location = New System.Drawing.Point(0, 0)
        Me.incground.MultiColumn = True
        Me.incground.Name = "incground"
        Me.incground.Size = New System.Drawing.Size(662, 286)
        Me.incground.TabIndex = 0
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel3.SetColumnSpan(Me.PanelEx4, 3)
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(664, 30)
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.TabIndex = 1
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX7, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonX6, 2, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 1
        Me.ButtonX7.Text = "Tick All"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX6.Location = New System.Drawing.Point(576, 2)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 2
        Me.ButtonX6.Text = "Untick All"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(90, 0)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(484, 30)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Going"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.TabIndex = 2
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(663, 30)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.TabIndex = 3
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(1, 316)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(662, 1)
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.TabIndex = 4
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Going"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel3)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(684, 337)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.backtowhatwasbefore
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(684, 337)
        Me.Panel3.TabIndex = 0
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(684, 337)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx8, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx9, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx10, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx11, 1, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(664, 317)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.inctype)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 30)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(662, 286)
        Me.Panel4.TabIndex = 0
        '
        'inctype
        '
        Me.inctype.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inctype.CheckOnClick = True
        Me.inctype.ColumnWidth = 200
        Me.inctype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.inctype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inctype.FormattingEnabled = True
        Me.inctype.Location = New System.Drawing.Point(0, 0)
        Me.inctype.MultiColumn = True
        Me.inctype.Name = "inctype"
        Me.inctype.Size = New System.Drawing.Size(662, 286)
        Me.inctype.TabIndex = 0
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel7.SetColumnSpan(Me.PanelEx8, 3)
        Me.PanelEx8.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx8.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(664, 30)
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.SteelBlue
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.TabIndex = 1
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonX9, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.LabelX2, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonX8, 2, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(664, 30)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX9.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 1
        Me.ButtonX9.Text = "Tick All"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Location = New System.Drawing.Point(576, 2)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(86, 26)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 2
        Me.ButtonX8.Text = "Untick All"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.White
        Me.LabelX2.Location = New System.Drawing.Point(90, 0)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(484, 30)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Race Types"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(0, 30)
        Me.PanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.TabIndex = 2
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(663, 30)
        Me.PanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(1, 286)
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.TabIndex = 3
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(1, 316)
        Me.PanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(662, 1)
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.TabIndex = 4
        '
        'backtowhatwasbefore
        '
        Me.backtowhatwasbefore.AttachedControl = Me.SuperTabControlPanel2
        Me.backtowhatwasbefore.GlobalItem = False
        Me.backtowhatwasbefore.Name = "backtowhatwasbefore"
        Me.backtowhatwasbefore.Text = "Race Types"
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.Controls.Add(Me.ButtonX2)
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(8, 376)
        Me.PanelEx14.Margin = New System.Windows.Forms.Padding(3, 12, 3, 12)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(164, 46)
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.TabIndex = 3
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(164, 46)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 0
        Me.ButtonX2.Text = "Create Search String"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.ButtonX3)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(522, 376)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(3, 12, 3, 12)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(164, 46)
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.TabIndex = 4
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(164, 46)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 0
        Me.ButtonX3.Text = "Copy to Clipboard"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.Controls.Add(Me.ButtonX4)
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(8, 446)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(3, 12, 3, 12)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(164, 46)
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.TabIndex = 6
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(164, 46)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 0
        Me.ButtonX4.Text = "Paste from Clipboard"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.Controls.Add(Me.ButtonX5)
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(522, 446)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(3, 12, 3, 12)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(164, 46)
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.TabIndex = 7
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(164, 46)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 0
        Me.ButtonX5.Text = "Tick Matches"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(178, 376)
        Me.TextBoxX1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBoxX1.Multiline = True
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxX1.Size = New System.Drawing.Size(344, 60)
        Me.TextBoxX1.TabIndex = 2
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX2.Location = New System.Drawing.Point(178, 446)
        Me.TextBoxX2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBoxX2.Multiline = True
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxX2.Size = New System.Drawing.Size(344, 60)
        Me.TextBoxX2.TabIndex = 5
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Location = New System.Drawing.Point(525, 519)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(164, 30)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 7
        Me.ButtonX1.Text = "Close"
        '
        'searchstring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.ButtonX1
        Me.ClientSize = New System.Drawing.Size(700, 561)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "searchstring"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Search String Generator"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SuperTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl3.ResumeLayout(False)
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.PanelEx55.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.PanelEx56.ResumeLayout(False)
        Me.PanelEx57.ResumeLayout(False)
        Me.PanelEx58.ResumeLayout(False)
        Me.SuperTabControlPanel15.ResumeLayout(False)
        Me.TableLayoutPanel85.ResumeLayout(False)
        Me.TableLayoutPanel89.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.PanelEx103.ResumeLayout(False)
        Me.TableLayoutPanel90.ResumeLayout(False)
        Me.TableLayoutPanel91.ResumeLayout(False)
        Me.PanelEx104.ResumeLayout(False)
        Me.PanelEx105.ResumeLayout(False)
        Me.PanelEx106.ResumeLayout(False)
        Me.SuperTabControlPanel14.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.TableLayoutPanel78.ResumeLayout(False)
        Me.TableLayoutPanel82.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.PanelEx95.ResumeLayout(False)
        Me.TableLayoutPanel83.ResumeLayout(False)
        Me.TableLayoutPanel84.ResumeLayout(False)
        Me.PanelEx96.ResumeLayout(False)
        Me.PanelEx97.ResumeLayout(False)
        Me.PanelEx98.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
