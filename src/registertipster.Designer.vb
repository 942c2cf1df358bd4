<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registertipster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registertipster))
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.registerhidden = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel43 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx40 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel45 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx60 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx61 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx81 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx40.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(3, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(658, 227)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = resources.GetString("LabelX1.Text")
        Me.LabelX1.WordWrap = True
        '
        'registerhidden
        '
        '
        '
        '
        Me.registerhidden.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.registerhidden.Location = New System.Drawing.Point(6, 254)
        Me.registerhidden.Name = "registerhidden"
        Me.registerhidden.Size = New System.Drawing.Size(75, 23)
        Me.registerhidden.TabIndex = 10
        Me.registerhidden.Text = "URL"
        Me.registerhidden.Visible = False
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 3
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.Panel31, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx40, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx60, 0, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx61, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.PanelEx81, 1, 2)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 3
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(666, 323)
        Me.TableLayoutPanel43.TabIndex = 544
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Controls.Add(Me.registerhidden)
        Me.Panel31.Controls.Add(Me.PanelEx1)
        Me.Panel31.Controls.Add(Me.LabelX1)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(1, 25)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel31.Size = New System.Drawing.Size(664, 297)
        Me.Panel31.TabIndex = 0
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(173, 244)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx1.Size = New System.Drawing.Size(289, 40)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 573
        Me.PanelEx1.Text = "PanelEx1"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.BackColor = System.Drawing.Color.White
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(287, 38)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = "57534"
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX2.SymbolSize = 18.0!
        Me.ButtonX2.TabIndex = 362
        Me.ButtonX2.Text = "Send Email Requesting Access"
        Me.ButtonX2.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'PanelEx40
        '
        Me.PanelEx40.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel43.SetColumnSpan(Me.PanelEx40, 3)
        Me.PanelEx40.Controls.Add(Me.TableLayoutPanel45)
        Me.PanelEx40.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx40.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx40.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx40.Name = "PanelEx40"
        Me.PanelEx40.Size = New System.Drawing.Size(666, 25)
        Me.PanelEx40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx40.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx40.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx40.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx40.Style.GradientAngle = 90
        Me.PanelEx40.TabIndex = 0
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 1
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.LabelX63, 0, 0)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 1
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(666, 25)
        Me.TableLayoutPanel45.TabIndex = 137
        '
        'LabelX63
        '
        '
        '
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX63.Location = New System.Drawing.Point(3, 3)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.PaddingLeft = 5
        Me.LabelX63.Size = New System.Drawing.Size(660, 19)
        Me.LabelX63.TabIndex = 0
        Me.LabelX63.Text = "Access to Tipster Verification"
        Me.LabelX63.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx60
        '
        Me.PanelEx60.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx60.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx60.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx60.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx60.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx60.Name = "PanelEx60"
        Me.PanelEx60.Size = New System.Drawing.Size(1, 297)
        Me.PanelEx60.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx60.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx60.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx60.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx60.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx60.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx60.Style.GradientAngle = 90
        Me.PanelEx60.TabIndex = 1
        '
        'PanelEx61
        '
        Me.PanelEx61.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx61.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx61.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx61.Location = New System.Drawing.Point(665, 25)
        Me.PanelEx61.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx61.Name = "PanelEx61"
        Me.PanelEx61.Size = New System.Drawing.Size(1, 297)
        Me.PanelEx61.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx61.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx61.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx61.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx61.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx61.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx61.Style.GradientAngle = 90
        Me.PanelEx61.TabIndex = 2
        '
        'PanelEx81
        '
        Me.PanelEx81.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx81.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx81.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx81.Location = New System.Drawing.Point(1, 322)
        Me.PanelEx81.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx81.Name = "PanelEx81"
        Me.PanelEx81.Size = New System.Drawing.Size(664, 1)
        Me.PanelEx81.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx81.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx81.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx81.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx81.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx81.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx81.Style.GradientAngle = 90
        Me.PanelEx81.TabIndex = 3
        '
        'registertipster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 341)
        Me.Controls.Add(Me.TableLayoutPanel43)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 380)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 380)
        Me.Name = "registertipster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipster Registration"
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx40.ResumeLayout(False)
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents registerhidden As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel43 As TableLayoutPanel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents PanelEx40 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel45 As TableLayoutPanel
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx60 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx61 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx81 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
