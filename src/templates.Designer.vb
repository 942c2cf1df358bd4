<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class templates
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(templates))
        Me.TableLayoutPanel44 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.displaytemplates = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx82 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel47 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel46 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx83 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx84 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx85 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.displaytemplates, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel44.Controls.Add(Me.Panel32, 1, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx82, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx83, 0, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx84, 2, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.PanelEx85, 1, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.LabelX1, 1, 0)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 4
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(978, 455)
        Me.TableLayoutPanel44.TabIndex = 545
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Controls.Add(Me.displaytemplates)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(1, 58)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(976, 396)
        Me.Panel32.TabIndex = 0
        '
        'displaytemplates
        '
        Me.displaytemplates.AllowUserToAddRows = False
        Me.displaytemplates.AllowUserToDeleteRows = False
        Me.displaytemplates.AllowUserToResizeColumns = False
        Me.displaytemplates.AllowUserToResizeRows = False
        Me.displaytemplates.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.displaytemplates.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.displaytemplates.BackgroundColor = System.Drawing.Color.White
        Me.displaytemplates.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaytemplates.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.displaytemplates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.displaytemplates.DefaultCellStyle = DataGridViewCellStyle2
        Me.displaytemplates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.displaytemplates.EnableHeadersVisualStyles = False
        Me.displaytemplates.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.displaytemplates.Location = New System.Drawing.Point(0, 0)
        Me.displaytemplates.Name = "displaytemplates"
        Me.displaytemplates.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.displaytemplates.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.displaytemplates.RowHeadersVisible = False
        Me.displaytemplates.Size = New System.Drawing.Size(976, 396)
        Me.displaytemplates.TabIndex = 0
        '
        'PanelEx82
        '
        Me.PanelEx82.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx82.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel44.SetColumnSpan(Me.PanelEx82, 3)
        Me.PanelEx82.Controls.Add(Me.TableLayoutPanel47)
        Me.PanelEx82.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx82.Location = New System.Drawing.Point(0, 30)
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
        Me.TableLayoutPanel46.ColumnCount = 3
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.LabelX61, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ButtonX5, 2, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(978, 28)
        Me.TableLayoutPanel46.TabIndex = 548
        '
        'LabelX61
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX61.ForeColor = System.Drawing.Color.White
        Me.LabelX61.Location = New System.Drawing.Point(43, 3)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.PaddingLeft = 5
        Me.LabelX61.Size = New System.Drawing.Size(892, 22)
        Me.LabelX61.TabIndex = 0
        Me.LabelX61.Text = "Available Settings Templates"
        Me.LabelX61.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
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
        'PanelEx83
        '
        Me.PanelEx83.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx83.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx83.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx83.Location = New System.Drawing.Point(0, 58)
        Me.PanelEx83.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx83.Name = "PanelEx83"
        Me.PanelEx83.Size = New System.Drawing.Size(1, 396)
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
        Me.PanelEx84.Location = New System.Drawing.Point(977, 58)
        Me.PanelEx84.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx84.Name = "PanelEx84"
        Me.PanelEx84.Size = New System.Drawing.Size(1, 396)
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
        Me.PanelEx85.Location = New System.Drawing.Point(1, 454)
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
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(4, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(970, 24)
        Me.LabelX1.TabIndex = 4
        Me.LabelX1.Text = "It is your responsibility to go through the settings after you have imported them " &
    "into LANTAVAN. These templates are designed to be a guide ONLY !"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'templates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 461)
        Me.Controls.Add(Me.TableLayoutPanel44)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 500)
        Me.Name = "templates"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Online Settings Template Database"
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        CType(Me.displaytemplates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx82.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel44 As TableLayoutPanel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents displaytemplates As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PanelEx82 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel47 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel46 As TableLayoutPanel
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx83 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx84 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx85 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
