<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionDialogAdv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectionDialogAdv))
        Me.info = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.system1tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system2tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system3tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system4tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system5tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system6tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system7tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.system8tick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.SuspendLayout()
        '
        'info
        '
        '
        '
        '
        Me.info.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.info.Dock = System.Windows.Forms.DockStyle.Top
        Me.info.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.Location = New System.Drawing.Point(0, 0)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(434, 59)
        Me.info.TabIndex = 0
        Me.info.Text = "This will add the selection to the Selection List for Each Ticked System. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you wish to do this ?"
        Me.info.TextAlignment = System.Drawing.StringAlignment.Center
        Me.info.WordWrap = True
        '
        'system1tick
        '
        '
        '
        '
        Me.system1tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system1tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system1tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system1tick.Location = New System.Drawing.Point(44, 64)
        Me.system1tick.Name = "system1tick"
        Me.system1tick.Size = New System.Drawing.Size(85, 23)
        Me.system1tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system1tick.TabIndex = 1
        Me.system1tick.Text = "System 1"
        '
        'system2tick
        '
        '
        '
        '
        Me.system2tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system2tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system2tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system2tick.Location = New System.Drawing.Point(131, 64)
        Me.system2tick.Name = "system2tick"
        Me.system2tick.Size = New System.Drawing.Size(85, 23)
        Me.system2tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system2tick.TabIndex = 2
        Me.system2tick.Text = "System 2"
        '
        'system3tick
        '
        '
        '
        '
        Me.system3tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system3tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system3tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system3tick.Location = New System.Drawing.Point(218, 64)
        Me.system3tick.Name = "system3tick"
        Me.system3tick.Size = New System.Drawing.Size(85, 23)
        Me.system3tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system3tick.TabIndex = 3
        Me.system3tick.Text = "System 3"
        '
        'system4tick
        '
        '
        '
        '
        Me.system4tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system4tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system4tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system4tick.Location = New System.Drawing.Point(305, 64)
        Me.system4tick.Name = "system4tick"
        Me.system4tick.Size = New System.Drawing.Size(85, 23)
        Me.system4tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system4tick.TabIndex = 4
        Me.system4tick.Text = "System 4"
        '
        'system5tick
        '
        '
        '
        '
        Me.system5tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system5tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system5tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system5tick.Location = New System.Drawing.Point(44, 91)
        Me.system5tick.Name = "system5tick"
        Me.system5tick.Size = New System.Drawing.Size(85, 23)
        Me.system5tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system5tick.TabIndex = 5
        Me.system5tick.Text = "System 5"
        '
        'system6tick
        '
        '
        '
        '
        Me.system6tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system6tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system6tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system6tick.Location = New System.Drawing.Point(131, 91)
        Me.system6tick.Name = "system6tick"
        Me.system6tick.Size = New System.Drawing.Size(85, 23)
        Me.system6tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system6tick.TabIndex = 6
        Me.system6tick.Text = "System 6"
        '
        'system7tick
        '
        '
        '
        '
        Me.system7tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system7tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system7tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system7tick.Location = New System.Drawing.Point(218, 91)
        Me.system7tick.Name = "system7tick"
        Me.system7tick.Size = New System.Drawing.Size(85, 23)
        Me.system7tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system7tick.TabIndex = 7
        Me.system7tick.Text = "System 7"
        '
        'system8tick
        '
        '
        '
        '
        Me.system8tick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.system8tick.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.system8tick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.system8tick.Location = New System.Drawing.Point(305, 91)
        Me.system8tick.Name = "system8tick"
        Me.system8tick.Size = New System.Drawing.Size(85, 23)
        Me.system8tick.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.system8tick.TabIndex = 8
        Me.system8tick.Text = "System 8"
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.ButtonX4)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(44, 124)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(345, 35)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 537
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(345, 35)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF044)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX4.SymbolSize = 16.0!
        Me.ButtonX4.TabIndex = 517
        Me.ButtonX4.Text = "Add to User Input Selections (No Conditions)"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ButtonX1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(44, 173)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(345, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 544
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(345, 35)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0CB)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.SymbolSize = 15.0!
        Me.ButtonX1.TabIndex = 517
        Me.ButtonX1.Text = "Add to User Input Selections (WITH Conditions)"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.ButtonX2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(44, 222)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(345, 35)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 554
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(345, 35)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF00D)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.TabIndex = 517
        Me.ButtonX2.Text = "Cancel"
        '
        'SelectionDialogAdv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(434, 266)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx8)
        Me.Controls.Add(Me.system8tick)
        Me.Controls.Add(Me.system7tick)
        Me.Controls.Add(Me.system6tick)
        Me.Controls.Add(Me.system5tick)
        Me.Controls.Add(Me.system4tick)
        Me.Controls.Add(Me.system3tick)
        Me.Controls.Add(Me.system2tick)
        Me.Controls.Add(Me.system1tick)
        Me.Controls.Add(Me.info)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(450, 305)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(450, 305)
        Me.Name = "SelectionDialogAdv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Add Selection ? "
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents info As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents system1tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system2tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system3tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system4tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system5tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system6tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system7tick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents system8tick As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
