<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class highlow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(highlow))
        Me.status = New DevComponents.DotNetBar.LabelX()
        Me.statsgrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.rtext = New DevComponents.DotNetBar.LabelX()
        Me.etext = New DevComponents.DotNetBar.LabelX()
        CType(Me.statsgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelEx17.SuspendLayout()
        Me.SuspendLayout()
        '
        'status
        '
        Me.status.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel1.SetColumnSpan(Me.status, 3)
        Me.status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status.Location = New System.Drawing.Point(3, 3)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(418, 19)
        Me.status.TabIndex = 8
        Me.status.Text = "Status :"
        Me.status.WordWrap = True
        '
        'statsgrid
        '
        Me.statsgrid.AllowUserToAddRows = False
        Me.statsgrid.AllowUserToDeleteRows = False
        Me.statsgrid.AllowUserToResizeColumns = False
        Me.statsgrid.AllowUserToResizeRows = False
        Me.statsgrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.statsgrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.statsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.statsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.statsgrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.statsgrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statsgrid.EnableHeadersVisualStyles = False
        Me.statsgrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.statsgrid.Location = New System.Drawing.Point(5, 86)
        Me.statsgrid.Name = "statsgrid"
        Me.statsgrid.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.statsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.statsgrid.RowHeadersVisible = False
        Me.statsgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.statsgrid.ShowEditingIcon = False
        Me.statsgrid.Size = New System.Drawing.Size(424, 270)
        Me.statsgrid.TabIndex = 9
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(3, 53)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(264, 19)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "Earliest Time to Start Recording (Seconds) :"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.status, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rtext, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.etext, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(424, 75)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(3, 28)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(264, 19)
        Me.LabelX2.TabIndex = 13
        Me.LabelX2.Text = "Refresh Rate for Data Collection (Seconds) :"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PanelEx17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(347, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(8)
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(74, 44)
        Me.Panel1.TabIndex = 14
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.ButtonX8)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(8, 8)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx17.Size = New System.Drawing.Size(58, 28)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 491
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX8.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(56, 26)
        Me.ButtonX8.Symbol = "57539"
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX8.SymbolSize = 15.0!
        Me.ButtonX8.TabIndex = 480
        Me.ButtonX8.Text = "Edit"
        '
        'rtext
        '
        Me.rtext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rtext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtext.Location = New System.Drawing.Point(273, 28)
        Me.rtext.Name = "rtext"
        Me.rtext.Size = New System.Drawing.Size(68, 19)
        Me.rtext.TabIndex = 15
        Me.rtext.Text = "0"
        '
        'etext
        '
        Me.etext.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.etext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.etext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etext.Location = New System.Drawing.Point(273, 53)
        Me.etext.Name = "etext"
        Me.etext.Size = New System.Drawing.Size(68, 19)
        Me.etext.TabIndex = 16
        Me.etext.Text = "0"
        '
        'highlow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(434, 361)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.statsgrid)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(450, 400)
        Me.MinimumSize = New System.Drawing.Size(450, 400)
        Me.Name = "highlow"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Steamers & Drifters Stats"
        CType(Me.statsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents status As DevComponents.DotNetBar.LabelX
    Friend WithEvents statsgrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As Panel
    Friend WithEvents rtext As DevComponents.DotNetBar.LabelX
    Friend WithEvents etext As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
End Class
