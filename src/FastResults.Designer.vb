<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FastResults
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FastResults))
        Me.CheckConnectionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.latestupdatetext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.onofflabel = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx31 = New DevComponents.DotNetBar.PanelEx()
        Me.DataGridView1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckConnectionTimer
        '
        Me.CheckConnectionTimer.Enabled = True
        Me.CheckConnectionTimer.Interval = 5000
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Panel7, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx28, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx29, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx30, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.PanelEx31, 1, 2)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 3
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(624, 451)
        Me.TableLayoutPanel16.TabIndex = 651
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.PanelEx1)
        Me.Panel7.Controls.Add(Me.latestupdatetext)
        Me.Panel7.Controls.Add(Me.LabelX4)
        Me.Panel7.Controls.Add(Me.PanelEx13)
        Me.Panel7.Controls.Add(Me.onofflabel)
        Me.Panel7.Controls.Add(Me.LabelX2)
        Me.Panel7.Controls.Add(Me.LabelX1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 25)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(622, 425)
        Me.Panel7.TabIndex = 0
        '
        'latestupdatetext
        '
        Me.latestupdatetext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.latestupdatetext.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.latestupdatetext.Location = New System.Drawing.Point(127, 91)
        Me.latestupdatetext.Name = "latestupdatetext"
        Me.latestupdatetext.Size = New System.Drawing.Size(480, 23)
        Me.latestupdatetext.TabIndex = 650
        Me.latestupdatetext.Text = "None"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(12, 91)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(105, 23)
        Me.LabelX4.TabIndex = 649
        Me.LabelX4.Text = "Latest Update :"
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx13.Controls.Add(Me.ButtonX7)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Location = New System.Drawing.Point(405, 15)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx13.Size = New System.Drawing.Size(202, 41)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 648
        Me.PanelEx13.Text = "PanelEx13"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.White
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(200, 39)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX7.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX7.SymbolSize = 16.0!
        Me.ButtonX7.TabIndex = 362
        Me.ButtonX7.Text = "Enable/Disable Fast Results"
        Me.ButtonX7.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'onofflabel
        '
        Me.onofflabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.onofflabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onofflabel.Location = New System.Drawing.Point(92, 10)
        Me.onofflabel.Name = "onofflabel"
        Me.onofflabel.Size = New System.Drawing.Size(75, 23)
        Me.onofflabel.TabIndex = 644
        Me.onofflabel.Text = "OFF"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(12, 10)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 643
        Me.LabelX2.Text = "Status :"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(12, 39)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(333, 46)
        Me.LabelX1.TabIndex = 642
        Me.LabelX1.Text = "Fast Results Feature is Enabled/Disabled in LANTAVAN Global Settings. "
        Me.LabelX1.WordWrap = True
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel16.SetColumnSpan(Me.PanelEx28, 3)
        Me.PanelEx28.Controls.Add(Me.TableLayoutPanel17)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(624, 25)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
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
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(624, 25)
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
        Me.LabelX13.Size = New System.Drawing.Size(624, 25)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "Latest Fast Results"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx29.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(1, 425)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx29.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 1
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(623, 25)
        Me.PanelEx30.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(1, 425)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx30.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx30.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 2
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx31.Location = New System.Drawing.Point(1, 450)
        Me.PanelEx31.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Size = New System.Drawing.Size(622, 1)
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx31.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx31.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(0, 1)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.Size = New System.Drawing.Size(622, 304)
        Me.DataGridView1.TabIndex = 652
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.DataGridView1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx1.Location = New System.Drawing.Point(0, 120)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.PanelEx1.Size = New System.Drawing.Size(622, 305)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Border
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 654
        Me.PanelEx1.Text = "PanelEx1"
        '
        'FastResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(634, 461)
        Me.Controls.Add(Me.TableLayoutPanel16)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(650, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(650, 500)
        Me.Name = "FastResults"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FastResults"
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CheckConnectionTimer As Timer
    Friend WithEvents TableLayoutPanel16 As TableLayoutPanel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PanelEx28 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel17 As TableLayoutPanel
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx29 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx30 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx31 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DataGridView1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents onofflabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents latestupdatetext As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
End Class
