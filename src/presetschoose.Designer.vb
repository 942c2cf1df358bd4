<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class presetschoose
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(presetschoose))
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.s8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.s1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel4.Location = New System.Drawing.Point(42, 146)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(474, 24)
        Me.Panel4.TabIndex = 388
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 8
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.Controls.Add(Me.s8, 7, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s7, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s6, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s5, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s4, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s3, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.s1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(474, 24)
        Me.TableLayoutPanel4.TabIndex = 372
        '
        's8
        '
        Me.s8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s8.Location = New System.Drawing.Point(416, 3)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(55, 18)
        Me.s8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s8.TabIndex = 387
        Me.s8.Text = "8"
        '
        's7
        '
        Me.s7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s7.Location = New System.Drawing.Point(357, 3)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(53, 18)
        Me.s7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s7.TabIndex = 387
        Me.s7.Text = "7"
        '
        's6
        '
        Me.s6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s6.Location = New System.Drawing.Point(298, 3)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(53, 18)
        Me.s6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s6.TabIndex = 387
        Me.s6.Text = "6"
        '
        's5
        '
        Me.s5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s5.Location = New System.Drawing.Point(239, 3)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(53, 18)
        Me.s5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s5.TabIndex = 387
        Me.s5.Text = "5"
        '
        's4
        '
        Me.s4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s4.Location = New System.Drawing.Point(180, 3)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(53, 18)
        Me.s4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s4.TabIndex = 387
        Me.s4.Text = "4"
        '
        's3
        '
        Me.s3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s3.Location = New System.Drawing.Point(121, 3)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(53, 18)
        Me.s3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s3.TabIndex = 387
        Me.s3.Text = "3"
        '
        's2
        '
        Me.s2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s2.Location = New System.Drawing.Point(62, 3)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(53, 18)
        Me.s2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s2.TabIndex = 39
        Me.s2.Text = "2"
        '
        's1
        '
        Me.s1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.s1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.s1.Checked = True
        Me.s1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.s1.CheckValue = "Y"
        Me.s1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s1.Location = New System.Drawing.Point(3, 3)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(53, 18)
        Me.s1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s1.TabIndex = 38
        Me.s1.Text = "1"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(42, 117)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(227, 23)
        Me.LabelX1.TabIndex = 387
        Me.LabelX1.Text = "Import Settings into System No. "
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.ButtonX4)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(143, 210)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx2.Size = New System.Drawing.Size(269, 35)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 392
        Me.PanelEx2.Text = "PanelEx2"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.BackColor = System.Drawing.Color.White
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(267, 33)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = Global.Microsoft.VisualBasic.ChrW(61584)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 16.0!
        Me.ButtonX4.TabIndex = 500
        Me.ButtonX4.TabStop = False
        Me.ButtonX4.Text = "Import System Settings"
        Me.ButtonX4.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(24, 12)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(520, 56)
        Me.LabelX2.TabIndex = 393
        Me.LabelX2.Text = "This will load the default advised settings for this Selection Hunter Preset.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Once the" & _
    " settings have been imported it is your responsibility to check them."
        Me.LabelX2.WordWrap = True
        '
        'presetschoose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(559, 271)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LabelX1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(575, 310)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(575, 310)
        Me.Name = "presetschoose"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import System Settings "
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents s8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents s1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
End Class
